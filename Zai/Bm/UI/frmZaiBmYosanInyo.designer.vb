Partial Class frmZaiBmYosanInyo
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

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

    Friend WithEvents dgdBumonYosan As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents gpbYosanSettei As Framework.UI.JalnorexGroupBox
    Friend WithEvents cboKijyunchi As Framework.UI.JalnorexComboEditor
    Friend WithEvents lblKijyunchiMonth As Framework.UI.JalnorexLabel
    Friend WithEvents btnSettei As Framework.UI.JalnorexButton
    Friend WithEvents lblKijyunchiMonth2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKijyunchiMonth3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKijyunchiMonth4 As Framework.UI.JalnorexLabel
    Friend WithEvents pnlKingakuTanni As Framework.UI.JalnorexPanel
    Friend WithEvents optKingakuTanni1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKingakuTanni0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKingakuTanni As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclKijyunchi As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclAtamaDashiKamoku As Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents uclBumonCodelabel As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclAtamaDashiKamokulabel As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblBumonCode As Framework.UI.JalnorexLabel
    Friend WithEvents lblBumonName As Framework.UI.JalnorexLabel
    Friend WithEvents shtBumonYosan As Framework.UI.JalnorexSheetEx
    Friend WithEvents txtkijyunchiMonth As Framework.UI.JalnorexNumericEditor
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim shtBumonYosan_Data As GrapeCity.Win.ElTabelle.SheetData
        Dim shtBumonYosan_ToolTipData As New Framework.Data.SheetToolTipDataCollection
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiBmYosanInyo))
        Dim cboKijyunchi_Items_Data As GrapeCity.Win.Input.ComboItemCollectionData
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.dgdBumonYosan = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtBumonYosan = New Framework.UI.JalnorexSheetEx()
        Me.lblBumonName = New Framework.UI.JalnorexLabel()
        Me.gpbYosanSettei = New Framework.UI.JalnorexGroupBox()
        Me.txtkijyunchiMonth = New Framework.UI.JalnorexNumericEditor()
        Me.pnlKingakuTanni = New Framework.UI.JalnorexPanel()
        Me.optKingakuTanni1 = New Framework.UI.JalnorexRadioButton()
        Me.optKingakuTanni0 = New Framework.UI.JalnorexRadioButton()
        Me.uclKingakuTanni = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.cboKijyunchi = New Framework.UI.JalnorexComboEditor()
        Me.lblKijyunchiMonth = New Framework.UI.JalnorexLabel()
        Me.btnSettei = New Framework.UI.JalnorexButton()
        Me.lblKijyunchiMonth2 = New Framework.UI.JalnorexLabel()
        Me.lblKijyunchiMonth3 = New Framework.UI.JalnorexLabel()
        Me.lblKijyunchiMonth4 = New Framework.UI.JalnorexLabel()
        Me.uclKijyunchi = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclAtamaDashiKamoku = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor()
        Me.uclBumonCodelabel = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclAtamaDashiKamokulabel = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblBumonCode = New Framework.UI.JalnorexLabel()
        Me.dgdBumonYosan.SuspendLayout()
        CType(Me.shtBumonYosan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbYosanSettei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbYosanSettei.SuspendLayout()
        CType(Me.txtkijyunchiMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKingakuTanni.SuspendLayout()
        CType(Me.cboKijyunchi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "開始"
        Me.uclBaseFunction.F12KeyText = "閉じる"
        Me.uclBaseFunction.F5KeyText = "項目複写"
        Me.uclBaseFunction.SF12KeyText = ""
        Me.uclBaseFunction.SF2KeyText = "案内前進"
        Me.uclBaseFunction.SF3KeyText = "案内後退"
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後退"
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.UseConfirmArea = False
        '
        'dgdBumonYosan
        '
        Me.dgdBumonYosan.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
        Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgdBumonYosan.Controls.Add(Me.shtBumonYosan)
        Me.dgdBumonYosan.KeepHighlighted = False
        Me.dgdBumonYosan.Location = New System.Drawing.Point(16, 208)
        Me.dgdBumonYosan.Name = "dgdBumonYosan"
        Me.dgdBumonYosan.ShowTabs = False
        Me.dgdBumonYosan.Size = New System.Drawing.Size(906, 341)
        Me.dgdBumonYosan.TabFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdBumonYosan.TabIndex = 6
        '
        'shtBumonYosan
        '
        Me.shtBumonYosan.Anchor = System.Windows.Forms.AnchorStyles.None
        shtBumonYosan_ToolTipData.RowNo = -2147483648
        Me.shtBumonYosan.CustomToolTipInfo = shtBumonYosan_ToolTipData
        shtBumonYosan_Data = CType(resources.GetObject("shtBumonYosan.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtBumonYosan.Data = shtBumonYosan_Data
        Me.shtBumonYosan.HelpKind = Framework.Data.FwkConst.SheetHelpKind.Include
        Me.shtBumonYosan.HoldBackColor = System.Drawing.Color.Empty
        Me.shtBumonYosan.HoldForeColor = System.Drawing.Color.Empty
        Me.shtBumonYosan.Location = New System.Drawing.Point(2, 2)
        Me.shtBumonYosan.Name = "shtBumonYosan"
        Me.shtBumonYosan.Size = New System.Drawing.Size(885, 320)
        Me.shtBumonYosan.TabIndex = 6
        Me.shtBumonYosan.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblBumonName
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblBumonName.Appearance = Appearance6
        Me.lblBumonName.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBumonName.Location = New System.Drawing.Point(156, 48)
        Me.lblBumonName.Name = "lblBumonName"
        Me.lblBumonName.Size = New System.Drawing.Size(240, 20)
        Me.lblBumonName.TabIndex = 42
        '
        'gpbYosanSettei
        '
        Me.gpbYosanSettei.Controls.Add(Me.txtkijyunchiMonth)
        Me.gpbYosanSettei.Controls.Add(Me.pnlKingakuTanni)
        Me.gpbYosanSettei.Controls.Add(Me.uclKingakuTanni)
        Me.gpbYosanSettei.Controls.Add(Me.cboKijyunchi)
        Me.gpbYosanSettei.Controls.Add(Me.lblKijyunchiMonth)
        Me.gpbYosanSettei.Controls.Add(Me.btnSettei)
        Me.gpbYosanSettei.Controls.Add(Me.lblKijyunchiMonth2)
        Me.gpbYosanSettei.Controls.Add(Me.lblKijyunchiMonth3)
        Me.gpbYosanSettei.Controls.Add(Me.lblKijyunchiMonth4)
        Me.gpbYosanSettei.Controls.Add(Me.uclKijyunchi)
        Me.gpbYosanSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance8.ForeColor = System.Drawing.Color.Blue
        Me.gpbYosanSettei.HeaderAppearance = Appearance8
        Me.gpbYosanSettei.Location = New System.Drawing.Point(16, 80)
        Me.gpbYosanSettei.Name = "gpbYosanSettei"
        Me.gpbYosanSettei.Size = New System.Drawing.Size(602, 92)
        Me.gpbYosanSettei.TabIndex = 1
        Me.gpbYosanSettei.Text = "予算設定"
        '
        'txtkijyunchiMonth
        '
        Me.txtkijyunchiMonth.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtkijyunchiMonth.ClearAction = GrapeCity.Win.Input.ClearAction.ClearInput
        Me.txtkijyunchiMonth.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtkijyunchiMonth.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtkijyunchiMonth.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtkijyunchiMonth.Location = New System.Drawing.Point(304, 23)
        Me.txtkijyunchiMonth.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtkijyunchiMonth.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtkijyunchiMonth.Name = "txtkijyunchiMonth"
        Me.txtkijyunchiMonth.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToTotal, GrapeCity.Win.Input.KeyActions.ToBalance, GrapeCity.Win.Input.KeyActions.ToSubtotal, GrapeCity.Win.Input.KeyActions.ToCancel, GrapeCity.Win.Input.KeyActions.NextCell, GrapeCity.Win.Input.KeyActions.PreviousCell})
        Me.txtkijyunchiMonth.Size = New System.Drawing.Size(24, 20)
        Me.txtkijyunchiMonth.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtkijyunchiMonth.TabIndex = 1
        Me.txtkijyunchiMonth.Value = Nothing
        '
        'pnlKingakuTanni
        '
        Me.pnlKingakuTanni.Controls.Add(Me.optKingakuTanni1)
        Me.pnlKingakuTanni.Controls.Add(Me.optKingakuTanni0)
        Me.pnlKingakuTanni.Location = New System.Drawing.Point(168, 56)
        Me.pnlKingakuTanni.Name = "pnlKingakuTanni"
        Me.pnlKingakuTanni.Size = New System.Drawing.Size(140, 28)
        Me.pnlKingakuTanni.TabIndex = 2
        '
        'optKingakuTanni1
        '
        Me.optKingakuTanni1.Location = New System.Drawing.Point(76, 4)
        Me.optKingakuTanni1.Name = "optKingakuTanni1"
        Me.optKingakuTanni1.Size = New System.Drawing.Size(60, 20)
        Me.optKingakuTanni1.TabIndex = 3
        Me.optKingakuTanni1.TabStop = True
        Me.optKingakuTanni1.Text = "しない"
        '
        'optKingakuTanni0
        '
        Me.optKingakuTanni0.Checked = True
        Me.optKingakuTanni0.Location = New System.Drawing.Point(8, 4)
        Me.optKingakuTanni0.Name = "optKingakuTanni0"
        Me.optKingakuTanni0.Size = New System.Drawing.Size(48, 20)
        Me.optKingakuTanni0.TabIndex = 2
        Me.optKingakuTanni0.TabStop = True
        Me.optKingakuTanni0.Text = "する"
        '
        'uclKingakuTanni
        '
        Me.uclKingakuTanni.Location = New System.Drawing.Point(15, 60)
        Me.uclKingakuTanni.Name = "uclKingakuTanni"
        Me.uclKingakuTanni.Size = New System.Drawing.Size(153, 20)
        Me.uclKingakuTanni.TabIndex = 65
        Me.uclKingakuTanni.TabStop = False
        Me.uclKingakuTanni.Text = "千円未満切り捨て"
        '
        'cboKijyunchi
        '
        Me.cboKijyunchi.ControlEffect = GrapeCity.Win.Input.ControlEffect.Tab
        Me.cboKijyunchi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKijyunchi.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboKijyunchi.ImeMode = System.Windows.Forms.ImeMode.Disable
        cboKijyunchi_Items_Data = New GrapeCity.Win.Input.ComboItemCollectionData(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(CType(0, Short), Nothing, "前期実績", Nothing, Nothing, System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(CType(0, Short), Nothing, "当期実績", Nothing, Nothing, System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(CType(0, Short), Nothing, "当期予算", Nothing, Nothing, System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(CType(0, Short), Nothing, "当期実績＋前期実績", Nothing, Nothing, System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(CType(0, Short), Nothing, "当期実績＋当期予算", Nothing, Nothing, System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(CType(0, Short), Nothing, "部門予算の集計", Nothing, Nothing, System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboKijyunchi.Items.AddRange(cboKijyunchi_Items_Data)
        Me.cboKijyunchi.Location = New System.Drawing.Point(104, 23)
        Me.cboKijyunchi.MenuCenterEnabled = True
        Me.cboKijyunchi.MenuLeftEnabled = True
        Me.cboKijyunchi.MenuRightEnabled = True
        Me.cboKijyunchi.Name = "cboKijyunchi"
        Me.cboKijyunchi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextCell, GrapeCity.Win.Input.KeyActions.PreviousCell})
        Me.cboKijyunchi.Size = New System.Drawing.Size(172, 20)
        Me.cboKijyunchi.TabIndex = 0
        Me.cboKijyunchi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboKijyunchi.Value = ""
        '
        'lblKijyunchiMonth
        '
        Appearance5.ForeColor = System.Drawing.Color.Black
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblKijyunchiMonth.Appearance = Appearance5
        Me.lblKijyunchiMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKijyunchiMonth.Location = New System.Drawing.Point(332, 23)
        Me.lblKijyunchiMonth.Name = "lblKijyunchiMonth"
        Me.lblKijyunchiMonth.Size = New System.Drawing.Size(107, 20)
        Me.lblKijyunchiMonth.TabIndex = 17
        Me.lblKijyunchiMonth.Text = "月まで当期実績"
        '
        'btnSettei
        '
        Me.btnSettei.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSettei.Location = New System.Drawing.Point(504, 56)
        Me.btnSettei.Name = "btnSettei"
        Me.btnSettei.Size = New System.Drawing.Size(75, 28)
        Me.btnSettei.TabIndex = 4
        Me.btnSettei.Text = "設定"
        Me.btnSettei.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblKijyunchiMonth2
        '
        Appearance1.ForeColor = System.Drawing.Color.Black
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblKijyunchiMonth2.Appearance = Appearance1
        Me.lblKijyunchiMonth2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKijyunchiMonth2.Location = New System.Drawing.Point(440, 23)
        Me.lblKijyunchiMonth2.Name = "lblKijyunchiMonth2"
        Me.lblKijyunchiMonth2.Size = New System.Drawing.Size(10, 20)
        Me.lblKijyunchiMonth2.TabIndex = 40
        Me.lblKijyunchiMonth2.Text = "("
        '
        'lblKijyunchiMonth3
        '
        Appearance2.ForeColor = System.Drawing.Color.Black
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKijyunchiMonth3.Appearance = Appearance2
        Me.lblKijyunchiMonth3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKijyunchiMonth3.Location = New System.Drawing.Point(452, 23)
        Me.lblKijyunchiMonth3.Name = "lblKijyunchiMonth3"
        Me.lblKijyunchiMonth3.Size = New System.Drawing.Size(21, 20)
        Me.lblKijyunchiMonth3.TabIndex = 40
        '
        'lblKijyunchiMonth4
        '
        Appearance3.ForeColor = System.Drawing.Color.Black
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblKijyunchiMonth4.Appearance = Appearance3
        Me.lblKijyunchiMonth4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKijyunchiMonth4.Location = New System.Drawing.Point(476, 23)
        Me.lblKijyunchiMonth4.Name = "lblKijyunchiMonth4"
        Me.lblKijyunchiMonth4.Size = New System.Drawing.Size(111, 20)
        Me.lblKijyunchiMonth4.TabIndex = 40
        Me.lblKijyunchiMonth4.Text = "月から当期予算)"
        '
        'uclKijyunchi
        '
        Me.uclKijyunchi.Location = New System.Drawing.Point(15, 23)
        Me.uclKijyunchi.Name = "uclKijyunchi"
        Me.uclKijyunchi.Size = New System.Drawing.Size(83, 20)
        Me.uclKijyunchi.TabIndex = 0
        Me.uclKijyunchi.TabStop = False
        Me.uclKijyunchi.Text = "基準値"
        '
        'uclAtamaDashiKamoku
        '
        Me.uclAtamaDashiKamoku.GuideData = Nothing
        Me.uclAtamaDashiKamoku.IsPLKamokuOnlyFlg = True
        Me.uclAtamaDashiKamoku.Location = New System.Drawing.Point(108, 180)
        Me.uclAtamaDashiKamoku.Modified = False
        Me.uclAtamaDashiKamoku.Name = "uclAtamaDashiKamoku"
        Me.uclAtamaDashiKamoku.Size = New System.Drawing.Size(40, 20)
        Me.uclAtamaDashiKamoku.TabIndex = 5
        '
        'uclBumonCodelabel
        '
        Me.uclBumonCodelabel.Location = New System.Drawing.Point(16, 48)
        Me.uclBumonCodelabel.Name = "uclBumonCodelabel"
        Me.uclBumonCodelabel.Size = New System.Drawing.Size(84, 20)
        Me.uclBumonCodelabel.TabIndex = 63
        Me.uclBumonCodelabel.TabStop = False
        Me.uclBumonCodelabel.Text = "部門コード"
        '
        'uclAtamaDashiKamokulabel
        '
        Me.uclAtamaDashiKamokulabel.Location = New System.Drawing.Point(16, 180)
        Me.uclAtamaDashiKamokulabel.Name = "uclAtamaDashiKamokulabel"
        Me.uclAtamaDashiKamokulabel.Size = New System.Drawing.Size(84, 20)
        Me.uclAtamaDashiKamokulabel.TabIndex = 64
        Me.uclAtamaDashiKamokulabel.TabStop = False
        Me.uclAtamaDashiKamokulabel.Text = "科目コード"
        '
        'lblBumonCode
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblBumonCode.Appearance = Appearance7
        Me.lblBumonCode.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBumonCode.Location = New System.Drawing.Point(108, 48)
        Me.lblBumonCode.Name = "lblBumonCode"
        Me.lblBumonCode.Size = New System.Drawing.Size(40, 20)
        Me.lblBumonCode.TabIndex = 65
        '
        'frmZaiBmYosanInyo
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.lblBumonCode)
        Me.Controls.Add(Me.uclAtamaDashiKamokulabel)
        Me.Controls.Add(Me.uclBumonCodelabel)
        Me.Controls.Add(Me.uclAtamaDashiKamoku)
        Me.Controls.Add(Me.gpbYosanSettei)
        Me.Controls.Add(Me.dgdBumonYosan)
        Me.Controls.Add(Me.lblBumonName)
        Me.Name = "frmZaiBmYosanInyo"
        Me.Text = "部門別予算実績引用"
        Me.UseConfirmArea = False
        Me.Controls.SetChildIndex(Me.lblBumonName, 0)
        Me.Controls.SetChildIndex(Me.dgdBumonYosan, 0)
        Me.Controls.SetChildIndex(Me.gpbYosanSettei, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.uclAtamaDashiKamoku, 0)
        Me.Controls.SetChildIndex(Me.uclBumonCodelabel, 0)
        Me.Controls.SetChildIndex(Me.uclAtamaDashiKamokulabel, 0)
        Me.Controls.SetChildIndex(Me.lblBumonCode, 0)
        Me.dgdBumonYosan.ResumeLayout(False)
        CType(Me.shtBumonYosan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbYosanSettei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbYosanSettei.ResumeLayout(False)
        CType(Me.txtkijyunchiMonth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKingakuTanni.ResumeLayout(False)
        CType(Me.cboKijyunchi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
