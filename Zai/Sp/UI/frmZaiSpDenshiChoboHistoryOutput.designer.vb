Partial Class frmZaiSpDenshiChoboHistoryOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.pnlKessanShiwake = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optKessanShiwake1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKessanShiwake0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclKessanShiwake = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblToOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFromToOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFromOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclToOutputMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor()
        Me.uclFromOutputMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor()
        Me.uclOutputMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlOutputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optOutputKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optOutputKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclOutputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.gpbSerialNumberRangeSelect = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.pnlSerialNumberRange = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.txtFromSerialNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblFromToSerialNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtToSerialNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.optRangeSerialNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optRangeAll = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbSearchHistory = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.pnlSearchHistorySetting = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblSearchDate = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.cboSearchUserID = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.lblSearchUserID = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblFromToSearchDate = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtFromSearchDate = New Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2()
        Me.txtToSearchDate = New Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2()
        Me.optDoSearchHistory = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optDoNotSearchHistory = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.JalnorexGroupBox2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.gpbOtherSearch = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.pnlOtherSearch = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblOtherSearchKingakuTaniTo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblOtherSearchKingakuTaniFrom = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblOtherSearchKingaku = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.txtOtherSearchKingakuTo = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblOtherSearchFromToKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtOtherSearchKingakuFrom = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblOtherSearchDate = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblOtherSearchToDay = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtOtherSearchToDay = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblOtherSearchToMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtOtherSearchToMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblOtherSearchFromDay = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtOtherSearchFromDay = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblOtherSearchFromMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtOtherSearchFromMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblOtherSearchFromToDate = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.optOtherSearch1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optOtherSearch0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlSortOrder = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optSortOrder1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optSortOrder0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.lblSortOrder = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.JalnorexGroupBox3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.pnlProjectOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optProject1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optProject0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.ZaiFwEqualLayoutWithColon4 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlBumonOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optBumon1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optBumon0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.ZaiFwEqualLayoutWithColon3 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlHojoOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optHojoKamoku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optHojoKamoku0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.ZaiFwEqualLayoutWithColon2 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.JalnorexPanel7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optKanjoKamoku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKanjoKamoku0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.ZaiFwEqualLayoutWithColon1 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDuplex.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        Me.pnlMyNumber.SuspendLayout()
        Me.pnlKessanShiwake.SuspendLayout()
        Me.pnlOutputMonth.SuspendLayout()
        Me.pnlOutputKbn.SuspendLayout()
        CType(Me.gpbSerialNumberRangeSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSerialNumberRangeSelect.SuspendLayout()
        Me.pnlSerialNumberRange.SuspendLayout()
        CType(Me.txtFromSerialNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToSerialNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbSearchHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSearchHistory.SuspendLayout()
        Me.pnlSearchHistorySetting.SuspendLayout()
        CType(Me.cboSearchUserID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalnorexGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JalnorexGroupBox2.SuspendLayout()
        CType(Me.gpbOtherSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbOtherSearch.SuspendLayout()
        Me.pnlOtherSearch.SuspendLayout()
        CType(Me.txtOtherSearchKingakuTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOtherSearchKingakuFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOtherSearchToDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOtherSearchToMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOtherSearchFromDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOtherSearchFromMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSortOrder.SuspendLayout()
        CType(Me.JalnorexGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JalnorexGroupBox3.SuspendLayout()
        Me.pnlProjectOutput.SuspendLayout()
        Me.pnlBumonOutput.SuspendLayout()
        Me.pnlHojoOutput.SuspendLayout()
        Me.JalnorexPanel7.SuspendLayout()
        Me.SuspendLayout()
        '
        'JalnorexFixGuide1
        '
        Me.JalnorexFixGuide1.TabIndex = 13
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Size = New System.Drawing.Size(524, 77)
        Me.JalnorexPanel2.TabIndex = 10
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
        'pnlPrintShurui
        '
        Me.pnlPrintShurui.Location = New System.Drawing.Point(494, 489)
        Me.pnlPrintShurui.TabIndex = 11
        Me.pnlPrintShurui.Visible = False
        '
        'optMultiPage
        '
        Me.optMultiPage.Enabled = True
        '
        'btnAllSelect
        '
        Me.btnAllSelect.TabIndex = 8
        '
        'btnAllClear
        '
        Me.btnAllClear.TabIndex = 9
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Location = New System.Drawing.Point(494, 522)
        Me.pnlDuplex.TabIndex = 12
        Me.pnlDuplex.Visible = False
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Location = New System.Drawing.Point(5, 171)
        Me.JalnorexPanel1.TabIndex = 2
        '
        'optSinglePage
        '
        Me.optSinglePage.Enabled = True
        '
        'uclFunction
        '
        Me.uclFunction.SF12KeyText = "全終了"
        Me.uclFunction.TabIndex = 14
        '
        'uclHeader
        '
        Me.uclHeader.IsDisplayBtnTodokede = True
        '
        'JalnorexStatusBar1
        '
        Me.JalnorexStatusBar1.TabIndex = 15
        '
        'pnlMyNumber
        '
        Me.pnlMyNumber.TabIndex = 16
        '
        'pnlKessanShiwake
        '
        Me.pnlKessanShiwake.Controls.Add(Me.optKessanShiwake1)
        Me.pnlKessanShiwake.Controls.Add(Me.optKessanShiwake0)
        Me.pnlKessanShiwake.Controls.Add(Me.uclKessanShiwake)
        Me.pnlKessanShiwake.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlKessanShiwake.Location = New System.Drawing.Point(5, 258)
        Me.pnlKessanShiwake.Name = "pnlKessanShiwake"
        Me.pnlKessanShiwake.Size = New System.Drawing.Size(480, 28)
        Me.pnlKessanShiwake.TabIndex = 5
        '
        'optKessanShiwake1
        '
        Me.optKessanShiwake1.Location = New System.Drawing.Point(216, 3)
        Me.optKessanShiwake1.Name = "optKessanShiwake1"
        Me.optKessanShiwake1.Size = New System.Drawing.Size(80, 24)
        Me.optKessanShiwake1.TabIndex = 1
        Me.optKessanShiwake1.Text = "含まない"
        '
        'optKessanShiwake0
        '
        Me.optKessanShiwake0.Checked = True
        Me.optKessanShiwake0.Location = New System.Drawing.Point(132, 3)
        Me.optKessanShiwake0.Name = "optKessanShiwake0"
        Me.optKessanShiwake0.Size = New System.Drawing.Size(56, 24)
        Me.optKessanShiwake0.TabIndex = 0
        Me.optKessanShiwake0.TabStop = True
        Me.optKessanShiwake0.Text = "含む"
        '
        'uclKessanShiwake
        '
        Me.uclKessanShiwake.Location = New System.Drawing.Point(4, 3)
        Me.uclKessanShiwake.Name = "uclKessanShiwake"
        Me.uclKessanShiwake.Size = New System.Drawing.Size(125, 24)
        Me.uclKessanShiwake.TabIndex = 0
        Me.uclKessanShiwake.TabStop = False
        Me.uclKessanShiwake.Text = "決算仕訳"
        '
        'pnlOutputMonth
        '
        Me.pnlOutputMonth.Controls.Add(Me.lblToOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.lblFromToOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.lblFromOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.uclToOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.uclFromOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.uclOutputMonth)
        Me.pnlOutputMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlOutputMonth.Location = New System.Drawing.Point(5, 229)
        Me.pnlOutputMonth.Name = "pnlOutputMonth"
        Me.pnlOutputMonth.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputMonth.TabIndex = 4
        '
        'lblToOutputMonth
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblToOutputMonth.Appearance = Appearance1
        Me.lblToOutputMonth.Location = New System.Drawing.Point(246, 3)
        Me.lblToOutputMonth.Name = "lblToOutputMonth"
        Me.lblToOutputMonth.Size = New System.Drawing.Size(20, 24)
        Me.lblToOutputMonth.TabIndex = 5
        Me.lblToOutputMonth.Text = "月"
        '
        'lblFromToOutputMonth
        '
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblFromToOutputMonth.Appearance = Appearance21
        Me.lblFromToOutputMonth.Location = New System.Drawing.Point(187, 3)
        Me.lblFromToOutputMonth.Name = "lblFromToOutputMonth"
        Me.lblFromToOutputMonth.Size = New System.Drawing.Size(20, 24)
        Me.lblFromToOutputMonth.TabIndex = 4
        Me.lblFromToOutputMonth.Text = "～"
        '
        'lblFromOutputMonth
        '
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblFromOutputMonth.Appearance = Appearance15
        Me.lblFromOutputMonth.Location = New System.Drawing.Point(162, 3)
        Me.lblFromOutputMonth.Name = "lblFromOutputMonth"
        Me.lblFromOutputMonth.Size = New System.Drawing.Size(20, 24)
        Me.lblFromOutputMonth.TabIndex = 3
        Me.lblFromOutputMonth.Text = "月"
        '
        'uclToOutputMonth
        '
        Me.uclToOutputMonth.GuideData = Nothing
        Me.uclToOutputMonth.Location = New System.Drawing.Point(216, 3)
        Me.uclToOutputMonth.Modified = False
        Me.uclToOutputMonth.Name = "uclToOutputMonth"
        Me.uclToOutputMonth.ShiwakeStartCheck = True
        Me.uclToOutputMonth.Size = New System.Drawing.Size(24, 20)
        Me.uclToOutputMonth.TabIndex = 1
        Me.uclToOutputMonth.Value = Nothing
        '
        'uclFromOutputMonth
        '
        Me.uclFromOutputMonth.GuideData = Nothing
        Me.uclFromOutputMonth.Location = New System.Drawing.Point(132, 3)
        Me.uclFromOutputMonth.Modified = False
        Me.uclFromOutputMonth.Name = "uclFromOutputMonth"
        Me.uclFromOutputMonth.ShiwakeStartCheck = True
        Me.uclFromOutputMonth.Size = New System.Drawing.Size(24, 20)
        Me.uclFromOutputMonth.TabIndex = 0
        Me.uclFromOutputMonth.Value = Nothing
        '
        'uclOutputMonth
        '
        Me.uclOutputMonth.Location = New System.Drawing.Point(4, 3)
        Me.uclOutputMonth.Name = "uclOutputMonth"
        Me.uclOutputMonth.Size = New System.Drawing.Size(125, 24)
        Me.uclOutputMonth.TabIndex = 0
        Me.uclOutputMonth.TabStop = False
        Me.uclOutputMonth.Text = "出力月"
        '
        'pnlOutputKbn
        '
        Me.pnlOutputKbn.Controls.Add(Me.optOutputKbn0)
        Me.pnlOutputKbn.Controls.Add(Me.optOutputKbn1)
        Me.pnlOutputKbn.Controls.Add(Me.uclOutputKbn)
        Me.pnlOutputKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlOutputKbn.Location = New System.Drawing.Point(5, 200)
        Me.pnlOutputKbn.Name = "pnlOutputKbn"
        Me.pnlOutputKbn.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputKbn.TabIndex = 3
        '
        'optOutputKbn0
        '
        Me.optOutputKbn0.Checked = True
        Me.optOutputKbn0.Location = New System.Drawing.Point(132, 3)
        Me.optOutputKbn0.Name = "optOutputKbn0"
        Me.optOutputKbn0.Size = New System.Drawing.Size(56, 24)
        Me.optOutputKbn0.TabIndex = 0
        Me.optOutputKbn0.TabStop = True
        Me.optOutputKbn0.Text = "当期"
        '
        'optOutputKbn1
        '
        Me.optOutputKbn1.Location = New System.Drawing.Point(216, 3)
        Me.optOutputKbn1.Name = "optOutputKbn1"
        Me.optOutputKbn1.Size = New System.Drawing.Size(56, 24)
        Me.optOutputKbn1.TabIndex = 1
        Me.optOutputKbn1.Text = "翌期"
        '
        'uclOutputKbn
        '
        Me.uclOutputKbn.Location = New System.Drawing.Point(4, 3)
        Me.uclOutputKbn.Name = "uclOutputKbn"
        Me.uclOutputKbn.Size = New System.Drawing.Size(125, 24)
        Me.uclOutputKbn.TabIndex = 20
        Me.uclOutputKbn.TabStop = False
        Me.uclOutputKbn.Text = "出力区分"
        '
        'gpbSerialNumberRangeSelect
        '
        Me.gpbSerialNumberRangeSelect.Controls.Add(Me.pnlSerialNumberRange)
        Me.gpbSerialNumberRangeSelect.Controls.Add(Me.optRangeSerialNumber)
        Me.gpbSerialNumberRangeSelect.Controls.Add(Me.optRangeAll)
        Appearance3.ForeColor = System.Drawing.Color.Blue
        Me.gpbSerialNumberRangeSelect.HeaderAppearance = Appearance3
        Me.gpbSerialNumberRangeSelect.Location = New System.Drawing.Point(14, 60)
        Me.gpbSerialNumberRangeSelect.Name = "gpbSerialNumberRangeSelect"
        Me.gpbSerialNumberRangeSelect.Size = New System.Drawing.Size(456, 77)
        Me.gpbSerialNumberRangeSelect.TabIndex = 1
        Me.gpbSerialNumberRangeSelect.Text = "一連番号 範囲指定"
        '
        'pnlSerialNumberRange
        '
        Me.pnlSerialNumberRange.Controls.Add(Me.txtFromSerialNumber)
        Me.pnlSerialNumberRange.Controls.Add(Me.lblFromToSerialNumber)
        Me.pnlSerialNumberRange.Controls.Add(Me.txtToSerialNumber)
        Me.pnlSerialNumberRange.Enabled = False
        Me.pnlSerialNumberRange.Location = New System.Drawing.Point(135, 44)
        Me.pnlSerialNumberRange.Name = "pnlSerialNumberRange"
        Me.pnlSerialNumberRange.Size = New System.Drawing.Size(200, 27)
        Me.pnlSerialNumberRange.TabIndex = 7
        '
        'txtFromSerialNumber
        '
        Me.txtFromSerialNumber.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFromSerialNumber.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFromSerialNumber.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#######", "", "", "-", "", "0", "")
        Me.txtFromSerialNumber.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFromSerialNumber.Format = New GrapeCity.Win.Input.NumberFormat("#######", "", "", "-", "", "0", "")
        Me.txtFromSerialNumber.Location = New System.Drawing.Point(2, 3)
        Me.txtFromSerialNumber.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtFromSerialNumber.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtFromSerialNumber.Name = "txtFromSerialNumber"
        Me.txtFromSerialNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFromSerialNumber.Size = New System.Drawing.Size(60, 20)
        Me.txtFromSerialNumber.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFromSerialNumber.TabIndex = 2
        Me.txtFromSerialNumber.Value = Nothing
        '
        'lblFromToSerialNumber
        '
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblFromToSerialNumber.Appearance = Appearance14
        Me.lblFromToSerialNumber.Location = New System.Drawing.Point(65, 1)
        Me.lblFromToSerialNumber.Name = "lblFromToSerialNumber"
        Me.lblFromToSerialNumber.Size = New System.Drawing.Size(20, 24)
        Me.lblFromToSerialNumber.TabIndex = 6
        Me.lblFromToSerialNumber.Text = "～"
        '
        'txtToSerialNumber
        '
        Me.txtToSerialNumber.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToSerialNumber.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtToSerialNumber.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#######", "", "", "-", "", "0", "")
        Me.txtToSerialNumber.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtToSerialNumber.Format = New GrapeCity.Win.Input.NumberFormat("#######", "", "", "-", "", "0", "")
        Me.txtToSerialNumber.Location = New System.Drawing.Point(87, 3)
        Me.txtToSerialNumber.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtToSerialNumber.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtToSerialNumber.Name = "txtToSerialNumber"
        Me.txtToSerialNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtToSerialNumber.Size = New System.Drawing.Size(60, 20)
        Me.txtToSerialNumber.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtToSerialNumber.TabIndex = 3
        Me.txtToSerialNumber.Value = Nothing
        '
        'optRangeSerialNumber
        '
        Me.optRangeSerialNumber.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optRangeSerialNumber.Location = New System.Drawing.Point(14, 45)
        Me.optRangeSerialNumber.Name = "optRangeSerialNumber"
        Me.optRangeSerialNumber.Size = New System.Drawing.Size(131, 24)
        Me.optRangeSerialNumber.TabIndex = 1
        Me.optRangeSerialNumber.Text = "一連番号指定"
        '
        'optRangeAll
        '
        Me.optRangeAll.Checked = True
        Me.optRangeAll.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optRangeAll.Location = New System.Drawing.Point(14, 21)
        Me.optRangeAll.Name = "optRangeAll"
        Me.optRangeAll.Size = New System.Drawing.Size(131, 24)
        Me.optRangeAll.TabIndex = 0
        Me.optRangeAll.TabStop = True
        Me.optRangeAll.Text = "全て出力"
        '
        'gpbSearchHistory
        '
        Me.gpbSearchHistory.Controls.Add(Me.pnlSearchHistorySetting)
        Me.gpbSearchHistory.Controls.Add(Me.optDoSearchHistory)
        Me.gpbSearchHistory.Controls.Add(Me.optDoNotSearchHistory)
        Appearance20.ForeColor = System.Drawing.Color.Blue
        Me.gpbSearchHistory.HeaderAppearance = Appearance20
        Me.gpbSearchHistory.Location = New System.Drawing.Point(494, 178)
        Me.gpbSearchHistory.Name = "gpbSearchHistory"
        Me.gpbSearchHistory.Size = New System.Drawing.Size(514, 117)
        Me.gpbSearchHistory.TabIndex = 7
        Me.gpbSearchHistory.Text = "履歴検索"
        '
        'pnlSearchHistorySetting
        '
        Me.pnlSearchHistorySetting.Controls.Add(Me.lblSearchDate)
        Me.pnlSearchHistorySetting.Controls.Add(Me.cboSearchUserID)
        Me.pnlSearchHistorySetting.Controls.Add(Me.lblSearchUserID)
        Me.pnlSearchHistorySetting.Controls.Add(Me.lblFromToSearchDate)
        Me.pnlSearchHistorySetting.Controls.Add(Me.txtFromSearchDate)
        Me.pnlSearchHistorySetting.Controls.Add(Me.txtToSearchDate)
        Me.pnlSearchHistorySetting.Enabled = False
        Me.pnlSearchHistorySetting.Location = New System.Drawing.Point(8, 50)
        Me.pnlSearchHistorySetting.Name = "pnlSearchHistorySetting"
        Me.pnlSearchHistorySetting.Size = New System.Drawing.Size(491, 61)
        Me.pnlSearchHistorySetting.TabIndex = 11
        '
        'lblSearchDate
        '
        Me.lblSearchDate.Location = New System.Drawing.Point(3, 3)
        Me.lblSearchDate.Name = "lblSearchDate"
        Me.lblSearchDate.Size = New System.Drawing.Size(71, 24)
        Me.lblSearchDate.TabIndex = 6
        Me.lblSearchDate.TabStop = False
        Me.lblSearchDate.Text = "操作日付"
        '
        'cboSearchUserID
        '
        Me.cboSearchUserID.AutoSelect = True
        Me.cboSearchUserID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSearchUserID.Location = New System.Drawing.Point(77, 36)
        Me.cboSearchUserID.Name = "cboSearchUserID"
        Me.cboSearchUserID.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboSearchUserID.Size = New System.Drawing.Size(404, 20)
        Me.cboSearchUserID.TabIndex = 4
        Me.cboSearchUserID.Value = ""
        '
        'lblSearchUserID
        '
        Me.lblSearchUserID.Location = New System.Drawing.Point(3, 34)
        Me.lblSearchUserID.Name = "lblSearchUserID"
        Me.lblSearchUserID.Size = New System.Drawing.Size(71, 24)
        Me.lblSearchUserID.TabIndex = 7
        Me.lblSearchUserID.TabStop = False
        Me.lblSearchUserID.Text = "操作者"
        '
        'lblFromToSearchDate
        '
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblFromToSearchDate.Appearance = Appearance24
        Me.lblFromToSearchDate.Location = New System.Drawing.Point(269, 3)
        Me.lblFromToSearchDate.Name = "lblFromToSearchDate"
        Me.lblFromToSearchDate.Size = New System.Drawing.Size(20, 24)
        Me.lblFromToSearchDate.TabIndex = 10
        Me.lblFromToSearchDate.Text = "～"
        '
        'txtFromSearchDate
        '
        Me.txtFromSearchDate.Day = 0
        Me.txtFromSearchDate.DefaultValue = New Date(CType(0, Long))
        Me.txtFromSearchDate.Era = "令和"
        Me.txtFromSearchDate.EraNumber = 5
        Me.txtFromSearchDate.EraRangeDate = New Date(CType(0, Long))
        Me.txtFromSearchDate.EraSetting = True
        Me.txtFromSearchDate.Location = New System.Drawing.Point(77, 4)
        Me.txtFromSearchDate.Month = 0
        Me.txtFromSearchDate.Name = "txtFromSearchDate"
        Me.txtFromSearchDate.Size = New System.Drawing.Size(192, 23)
        Me.txtFromSearchDate.TabIndex = 2
        Me.txtFromSearchDate.Value = New Date(CType(0, Long))
        Me.txtFromSearchDate.Year = 0
        '
        'txtToSearchDate
        '
        Me.txtToSearchDate.Day = 0
        Me.txtToSearchDate.DefaultValue = New Date(CType(0, Long))
        Me.txtToSearchDate.Era = "令和"
        Me.txtToSearchDate.EraNumber = 5
        Me.txtToSearchDate.EraRangeDate = New Date(CType(0, Long))
        Me.txtToSearchDate.EraSetting = True
        Me.txtToSearchDate.Location = New System.Drawing.Point(289, 4)
        Me.txtToSearchDate.Month = 0
        Me.txtToSearchDate.Name = "txtToSearchDate"
        Me.txtToSearchDate.Size = New System.Drawing.Size(192, 23)
        Me.txtToSearchDate.TabIndex = 3
        Me.txtToSearchDate.Value = New Date(CType(0, Long))
        Me.txtToSearchDate.Year = 0
        '
        'optDoSearchHistory
        '
        Me.optDoSearchHistory.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optDoSearchHistory.Location = New System.Drawing.Point(251, 22)
        Me.optDoSearchHistory.Name = "optDoSearchHistory"
        Me.optDoSearchHistory.Size = New System.Drawing.Size(184, 24)
        Me.optDoSearchHistory.TabIndex = 1
        Me.optDoSearchHistory.Text = "履歴検索をおこなう"
        '
        'optDoNotSearchHistory
        '
        Me.optDoNotSearchHistory.Checked = True
        Me.optDoNotSearchHistory.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optDoNotSearchHistory.Location = New System.Drawing.Point(14, 22)
        Me.optDoNotSearchHistory.Name = "optDoNotSearchHistory"
        Me.optDoNotSearchHistory.Size = New System.Drawing.Size(184, 24)
        Me.optDoNotSearchHistory.TabIndex = 0
        Me.optDoNotSearchHistory.TabStop = True
        Me.optDoNotSearchHistory.Text = "履歴検索をおこなわない"
        '
        'JalnorexGroupBox2
        '
        Me.JalnorexGroupBox2.Controls.Add(Me.gpbOtherSearch)
        Me.JalnorexGroupBox2.Controls.Add(Me.pnlSortOrder)
        Me.JalnorexGroupBox2.Controls.Add(Me.gpbSerialNumberRangeSelect)
        Appearance7.ForeColor = System.Drawing.Color.Blue
        Me.JalnorexGroupBox2.HeaderAppearance = Appearance7
        Me.JalnorexGroupBox2.Location = New System.Drawing.Point(5, 291)
        Me.JalnorexGroupBox2.Name = "JalnorexGroupBox2"
        Me.JalnorexGroupBox2.Size = New System.Drawing.Size(480, 263)
        Me.JalnorexGroupBox2.TabIndex = 6
        Me.JalnorexGroupBox2.Text = "仕訳伝票履歴 "
        '
        'gpbOtherSearch
        '
        Me.gpbOtherSearch.Controls.Add(Me.pnlOtherSearch)
        Me.gpbOtherSearch.Controls.Add(Me.optOtherSearch1)
        Me.gpbOtherSearch.Controls.Add(Me.optOtherSearch0)
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbOtherSearch.HeaderAppearance = Appearance2
        Me.gpbOtherSearch.Location = New System.Drawing.Point(14, 142)
        Me.gpbOtherSearch.Name = "gpbOtherSearch"
        Me.gpbOtherSearch.Size = New System.Drawing.Size(456, 110)
        Me.gpbOtherSearch.TabIndex = 8
        Me.gpbOtherSearch.Text = "その他 検索指定"
        '
        'pnlOtherSearch
        '
        Me.pnlOtherSearch.Controls.Add(Me.lblOtherSearchKingakuTaniTo)
        Me.pnlOtherSearch.Controls.Add(Me.lblOtherSearchKingakuTaniFrom)
        Me.pnlOtherSearch.Controls.Add(Me.lblOtherSearchKingaku)
        Me.pnlOtherSearch.Controls.Add(Me.txtOtherSearchKingakuTo)
        Me.pnlOtherSearch.Controls.Add(Me.lblOtherSearchFromToKingaku)
        Me.pnlOtherSearch.Controls.Add(Me.txtOtherSearchKingakuFrom)
        Me.pnlOtherSearch.Controls.Add(Me.lblOtherSearchDate)
        Me.pnlOtherSearch.Controls.Add(Me.lblOtherSearchToDay)
        Me.pnlOtherSearch.Controls.Add(Me.txtOtherSearchToDay)
        Me.pnlOtherSearch.Controls.Add(Me.lblOtherSearchToMonth)
        Me.pnlOtherSearch.Controls.Add(Me.txtOtherSearchToMonth)
        Me.pnlOtherSearch.Controls.Add(Me.lblOtherSearchFromDay)
        Me.pnlOtherSearch.Controls.Add(Me.txtOtherSearchFromDay)
        Me.pnlOtherSearch.Controls.Add(Me.lblOtherSearchFromMonth)
        Me.pnlOtherSearch.Controls.Add(Me.txtOtherSearchFromMonth)
        Me.pnlOtherSearch.Controls.Add(Me.lblOtherSearchFromToDate)
        Me.pnlOtherSearch.Enabled = False
        Me.pnlOtherSearch.Location = New System.Drawing.Point(14, 46)
        Me.pnlOtherSearch.Name = "pnlOtherSearch"
        Me.pnlOtherSearch.Size = New System.Drawing.Size(429, 58)
        Me.pnlOtherSearch.TabIndex = 7
        '
        'lblOtherSearchKingakuTaniTo
        '
        Me.lblOtherSearchKingakuTaniTo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherSearchKingakuTaniTo.Location = New System.Drawing.Point(394, 35)
        Me.lblOtherSearchKingakuTaniTo.Name = "lblOtherSearchKingakuTaniTo"
        Me.lblOtherSearchKingakuTaniTo.Size = New System.Drawing.Size(19, 14)
        Me.lblOtherSearchKingakuTaniTo.TabIndex = 184
        Me.lblOtherSearchKingakuTaniTo.Text = "円"
        '
        'lblOtherSearchKingakuTaniFrom
        '
        Me.lblOtherSearchKingakuTaniFrom.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherSearchKingakuTaniFrom.Location = New System.Drawing.Point(226, 35)
        Me.lblOtherSearchKingakuTaniFrom.Name = "lblOtherSearchKingakuTaniFrom"
        Me.lblOtherSearchKingakuTaniFrom.Size = New System.Drawing.Size(19, 14)
        Me.lblOtherSearchKingakuTaniFrom.TabIndex = 183
        Me.lblOtherSearchKingakuTaniFrom.Text = "円"
        '
        'lblOtherSearchKingaku
        '
        Me.lblOtherSearchKingaku.Location = New System.Drawing.Point(4, 35)
        Me.lblOtherSearchKingaku.Name = "lblOtherSearchKingaku"
        Me.lblOtherSearchKingaku.Size = New System.Drawing.Size(92, 16)
        Me.lblOtherSearchKingaku.TabIndex = 182
        Me.lblOtherSearchKingaku.TabStop = False
        Me.lblOtherSearchKingaku.Text = "金額"
        '
        'txtOtherSearchKingakuTo
        '
        Me.txtOtherSearchKingakuTo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSearchKingakuTo.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtOtherSearchKingakuTo.ControlEffect = GrapeCity.Win.Input.ControlEffect.Number
        Me.txtOtherSearchKingakuTo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtOtherSearchKingakuTo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSearchKingakuTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherSearchKingakuTo.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtOtherSearchKingakuTo.Location = New System.Drawing.Point(266, 31)
        Me.txtOtherSearchKingakuTo.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtOtherSearchKingakuTo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtOtherSearchKingakuTo.Name = "txtOtherSearchKingakuTo"
        Me.txtOtherSearchKingakuTo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtOtherSearchKingakuTo.Size = New System.Drawing.Size(128, 20)
        Me.txtOtherSearchKingakuTo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSearchKingakuTo.TabIndex = 180
        Me.txtOtherSearchKingakuTo.Value = Nothing
        '
        'lblOtherSearchFromToKingaku
        '
        Me.lblOtherSearchFromToKingaku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherSearchFromToKingaku.Location = New System.Drawing.Point(246, 34)
        Me.lblOtherSearchFromToKingaku.Name = "lblOtherSearchFromToKingaku"
        Me.lblOtherSearchFromToKingaku.Size = New System.Drawing.Size(19, 16)
        Me.lblOtherSearchFromToKingaku.TabIndex = 181
        Me.lblOtherSearchFromToKingaku.Text = "～"
        '
        'txtOtherSearchKingakuFrom
        '
        Me.txtOtherSearchKingakuFrom.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSearchKingakuFrom.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtOtherSearchKingakuFrom.ControlEffect = GrapeCity.Win.Input.ControlEffect.Number
        Me.txtOtherSearchKingakuFrom.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtOtherSearchKingakuFrom.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSearchKingakuFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherSearchKingakuFrom.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtOtherSearchKingakuFrom.Location = New System.Drawing.Point(98, 31)
        Me.txtOtherSearchKingakuFrom.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtOtherSearchKingakuFrom.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtOtherSearchKingakuFrom.Name = "txtOtherSearchKingakuFrom"
        Me.txtOtherSearchKingakuFrom.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtOtherSearchKingakuFrom.Size = New System.Drawing.Size(128, 20)
        Me.txtOtherSearchKingakuFrom.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSearchKingakuFrom.TabIndex = 179
        Me.txtOtherSearchKingakuFrom.Value = Nothing
        '
        'lblOtherSearchDate
        '
        Me.lblOtherSearchDate.Location = New System.Drawing.Point(4, 4)
        Me.lblOtherSearchDate.Name = "lblOtherSearchDate"
        Me.lblOtherSearchDate.Size = New System.Drawing.Size(92, 20)
        Me.lblOtherSearchDate.TabIndex = 20
        Me.lblOtherSearchDate.TabStop = False
        Me.lblOtherSearchDate.Text = "日付"
        '
        'lblOtherSearchToDay
        '
        Me.lblOtherSearchToDay.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherSearchToDay.Location = New System.Drawing.Point(303, 8)
        Me.lblOtherSearchToDay.Name = "lblOtherSearchToDay"
        Me.lblOtherSearchToDay.Size = New System.Drawing.Size(18, 16)
        Me.lblOtherSearchToDay.TabIndex = 29
        Me.lblOtherSearchToDay.Text = "日"
        '
        'txtOtherSearchToDay
        '
        Me.txtOtherSearchToDay.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSearchToDay.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtOtherSearchToDay.ControlEffect = GrapeCity.Win.Input.ControlEffect.Number
        Me.txtOtherSearchToDay.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtOtherSearchToDay.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSearchToDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherSearchToDay.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtOtherSearchToDay.Location = New System.Drawing.Point(275, 4)
        Me.txtOtherSearchToDay.MaxValue = New Decimal(New Integer() {31, 0, 0, 0})
        Me.txtOtherSearchToDay.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSearchToDay.Name = "txtOtherSearchToDay"
        Me.txtOtherSearchToDay.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtOtherSearchToDay.Size = New System.Drawing.Size(28, 20)
        Me.txtOtherSearchToDay.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSearchToDay.TabIndex = 28
        Me.txtOtherSearchToDay.Value = Nothing
        '
        'lblOtherSearchToMonth
        '
        Me.lblOtherSearchToMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherSearchToMonth.Location = New System.Drawing.Point(255, 8)
        Me.lblOtherSearchToMonth.Name = "lblOtherSearchToMonth"
        Me.lblOtherSearchToMonth.Size = New System.Drawing.Size(18, 16)
        Me.lblOtherSearchToMonth.TabIndex = 27
        Me.lblOtherSearchToMonth.Text = "月"
        '
        'txtOtherSearchToMonth
        '
        Me.txtOtherSearchToMonth.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSearchToMonth.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtOtherSearchToMonth.ControlEffect = GrapeCity.Win.Input.ControlEffect.Number
        Me.txtOtherSearchToMonth.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtOtherSearchToMonth.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSearchToMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherSearchToMonth.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtOtherSearchToMonth.Location = New System.Drawing.Point(223, 4)
        Me.txtOtherSearchToMonth.MaxValue = New Decimal(New Integer() {13, 0, 0, 0})
        Me.txtOtherSearchToMonth.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSearchToMonth.Name = "txtOtherSearchToMonth"
        Me.txtOtherSearchToMonth.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtOtherSearchToMonth.Size = New System.Drawing.Size(28, 20)
        Me.txtOtherSearchToMonth.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSearchToMonth.TabIndex = 26
        Me.txtOtherSearchToMonth.Value = Nothing
        '
        'lblOtherSearchFromDay
        '
        Me.lblOtherSearchFromDay.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherSearchFromDay.Location = New System.Drawing.Point(179, 8)
        Me.lblOtherSearchFromDay.Name = "lblOtherSearchFromDay"
        Me.lblOtherSearchFromDay.Size = New System.Drawing.Size(18, 16)
        Me.lblOtherSearchFromDay.TabIndex = 24
        Me.lblOtherSearchFromDay.Text = "日"
        '
        'txtOtherSearchFromDay
        '
        Me.txtOtherSearchFromDay.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSearchFromDay.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtOtherSearchFromDay.ControlEffect = GrapeCity.Win.Input.ControlEffect.Number
        Me.txtOtherSearchFromDay.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtOtherSearchFromDay.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSearchFromDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherSearchFromDay.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtOtherSearchFromDay.Location = New System.Drawing.Point(151, 4)
        Me.txtOtherSearchFromDay.MaxValue = New Decimal(New Integer() {31, 0, 0, 0})
        Me.txtOtherSearchFromDay.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSearchFromDay.Name = "txtOtherSearchFromDay"
        Me.txtOtherSearchFromDay.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtOtherSearchFromDay.Size = New System.Drawing.Size(28, 20)
        Me.txtOtherSearchFromDay.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSearchFromDay.TabIndex = 23
        Me.txtOtherSearchFromDay.Value = Nothing
        '
        'lblOtherSearchFromMonth
        '
        Me.lblOtherSearchFromMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherSearchFromMonth.Location = New System.Drawing.Point(129, 8)
        Me.lblOtherSearchFromMonth.Name = "lblOtherSearchFromMonth"
        Me.lblOtherSearchFromMonth.Size = New System.Drawing.Size(18, 16)
        Me.lblOtherSearchFromMonth.TabIndex = 22
        Me.lblOtherSearchFromMonth.Text = "月"
        '
        'txtOtherSearchFromMonth
        '
        Me.txtOtherSearchFromMonth.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSearchFromMonth.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtOtherSearchFromMonth.ControlEffect = GrapeCity.Win.Input.ControlEffect.Number
        Me.txtOtherSearchFromMonth.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtOtherSearchFromMonth.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSearchFromMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherSearchFromMonth.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtOtherSearchFromMonth.Location = New System.Drawing.Point(99, 4)
        Me.txtOtherSearchFromMonth.MaxValue = New Decimal(New Integer() {13, 0, 0, 0})
        Me.txtOtherSearchFromMonth.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSearchFromMonth.Name = "txtOtherSearchFromMonth"
        Me.txtOtherSearchFromMonth.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtOtherSearchFromMonth.Size = New System.Drawing.Size(28, 20)
        Me.txtOtherSearchFromMonth.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSearchFromMonth.TabIndex = 21
        Me.txtOtherSearchFromMonth.Value = Nothing
        '
        'lblOtherSearchFromToDate
        '
        Me.lblOtherSearchFromToDate.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherSearchFromToDate.Location = New System.Drawing.Point(200, 8)
        Me.lblOtherSearchFromToDate.Name = "lblOtherSearchFromToDate"
        Me.lblOtherSearchFromToDate.Size = New System.Drawing.Size(19, 16)
        Me.lblOtherSearchFromToDate.TabIndex = 25
        Me.lblOtherSearchFromToDate.Text = "～"
        '
        'optOtherSearch1
        '
        Me.optOtherSearch1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optOtherSearch1.Location = New System.Drawing.Point(202, 21)
        Me.optOtherSearch1.Name = "optOtherSearch1"
        Me.optOtherSearch1.Size = New System.Drawing.Size(160, 24)
        Me.optOtherSearch1.TabIndex = 1
        Me.optOtherSearch1.Text = "検索指定をおこなう"
        '
        'optOtherSearch0
        '
        Me.optOtherSearch0.Checked = True
        Me.optOtherSearch0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optOtherSearch0.Location = New System.Drawing.Point(14, 21)
        Me.optOtherSearch0.Name = "optOtherSearch0"
        Me.optOtherSearch0.Size = New System.Drawing.Size(186, 24)
        Me.optOtherSearch0.TabIndex = 0
        Me.optOtherSearch0.TabStop = True
        Me.optOtherSearch0.Text = "検索指定をおこなわない"
        '
        'pnlSortOrder
        '
        Me.pnlSortOrder.Controls.Add(Me.optSortOrder1)
        Me.pnlSortOrder.Controls.Add(Me.optSortOrder0)
        Me.pnlSortOrder.Controls.Add(Me.lblSortOrder)
        Me.pnlSortOrder.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlSortOrder.Location = New System.Drawing.Point(14, 23)
        Me.pnlSortOrder.Name = "pnlSortOrder"
        Me.pnlSortOrder.Size = New System.Drawing.Size(456, 28)
        Me.pnlSortOrder.TabIndex = 0
        '
        'optSortOrder1
        '
        Me.optSortOrder1.Location = New System.Drawing.Point(312, 3)
        Me.optSortOrder1.Name = "optSortOrder1"
        Me.optSortOrder1.Size = New System.Drawing.Size(116, 24)
        Me.optSortOrder1.TabIndex = 1
        Me.optSortOrder1.Text = "一連番号順"
        '
        'optSortOrder0
        '
        Me.optSortOrder0.Checked = True
        Me.optSortOrder0.Location = New System.Drawing.Point(120, 3)
        Me.optSortOrder0.Name = "optSortOrder0"
        Me.optSortOrder0.Size = New System.Drawing.Size(186, 24)
        Me.optSortOrder0.TabIndex = 0
        Me.optSortOrder0.TabStop = True
        Me.optSortOrder0.Text = "日付、伝票番号順"
        '
        'lblSortOrder
        '
        Me.lblSortOrder.Location = New System.Drawing.Point(4, 3)
        Me.lblSortOrder.Name = "lblSortOrder"
        Me.lblSortOrder.Size = New System.Drawing.Size(111, 24)
        Me.lblSortOrder.TabIndex = 0
        Me.lblSortOrder.TabStop = False
        Me.lblSortOrder.Text = "出力順"
        '
        'JalnorexGroupBox3
        '
        Me.JalnorexGroupBox3.Controls.Add(Me.pnlProjectOutput)
        Me.JalnorexGroupBox3.Controls.Add(Me.pnlBumonOutput)
        Me.JalnorexGroupBox3.Controls.Add(Me.pnlHojoOutput)
        Me.JalnorexGroupBox3.Controls.Add(Me.JalnorexPanel7)
        Appearance8.ForeColor = System.Drawing.Color.Blue
        Me.JalnorexGroupBox3.HeaderAppearance = Appearance8
        Me.JalnorexGroupBox3.Location = New System.Drawing.Point(494, 342)
        Me.JalnorexGroupBox3.Name = "JalnorexGroupBox3"
        Me.JalnorexGroupBox3.Size = New System.Drawing.Size(514, 136)
        Me.JalnorexGroupBox3.TabIndex = 8
        Me.JalnorexGroupBox3.Text = "マスタ履歴 絞込指定"
        '
        'pnlProjectOutput
        '
        Me.pnlProjectOutput.Controls.Add(Me.optProject1)
        Me.pnlProjectOutput.Controls.Add(Me.optProject0)
        Me.pnlProjectOutput.Controls.Add(Me.ZaiFwEqualLayoutWithColon4)
        Me.pnlProjectOutput.Location = New System.Drawing.Point(11, 104)
        Me.pnlProjectOutput.Name = "pnlProjectOutput"
        Me.pnlProjectOutput.Size = New System.Drawing.Size(376, 26)
        Me.pnlProjectOutput.TabIndex = 22
        '
        'optProject1
        '
        Me.optProject1.Checked = True
        Me.optProject1.Location = New System.Drawing.Point(113, 1)
        Me.optProject1.Name = "optProject1"
        Me.optProject1.Size = New System.Drawing.Size(91, 24)
        Me.optProject1.TabIndex = 2
        Me.optProject1.TabStop = True
        Me.optProject1.Text = "出力する"
        '
        'optProject0
        '
        Me.optProject0.Location = New System.Drawing.Point(220, 1)
        Me.optProject0.Name = "optProject0"
        Me.optProject0.Size = New System.Drawing.Size(116, 24)
        Me.optProject0.TabIndex = 3
        Me.optProject0.Text = "出力しない"
        '
        'ZaiFwEqualLayoutWithColon4
        '
        Me.ZaiFwEqualLayoutWithColon4.Location = New System.Drawing.Point(1, 1)
        Me.ZaiFwEqualLayoutWithColon4.Name = "ZaiFwEqualLayoutWithColon4"
        Me.ZaiFwEqualLayoutWithColon4.Size = New System.Drawing.Size(106, 24)
        Me.ZaiFwEqualLayoutWithColon4.TabIndex = 11
        Me.ZaiFwEqualLayoutWithColon4.TabStop = False
        Me.ZaiFwEqualLayoutWithColon4.Text = "プロジェクト情報"
        '
        'pnlBumonOutput
        '
        Me.pnlBumonOutput.Controls.Add(Me.optBumon1)
        Me.pnlBumonOutput.Controls.Add(Me.optBumon0)
        Me.pnlBumonOutput.Controls.Add(Me.ZaiFwEqualLayoutWithColon3)
        Me.pnlBumonOutput.Location = New System.Drawing.Point(11, 77)
        Me.pnlBumonOutput.Name = "pnlBumonOutput"
        Me.pnlBumonOutput.Size = New System.Drawing.Size(376, 26)
        Me.pnlBumonOutput.TabIndex = 21
        '
        'optBumon1
        '
        Me.optBumon1.Checked = True
        Me.optBumon1.Location = New System.Drawing.Point(113, 1)
        Me.optBumon1.Name = "optBumon1"
        Me.optBumon1.Size = New System.Drawing.Size(91, 24)
        Me.optBumon1.TabIndex = 2
        Me.optBumon1.TabStop = True
        Me.optBumon1.Text = "出力する"
        '
        'optBumon0
        '
        Me.optBumon0.Location = New System.Drawing.Point(220, 1)
        Me.optBumon0.Name = "optBumon0"
        Me.optBumon0.Size = New System.Drawing.Size(116, 24)
        Me.optBumon0.TabIndex = 3
        Me.optBumon0.Text = "出力しない"
        '
        'ZaiFwEqualLayoutWithColon3
        '
        Me.ZaiFwEqualLayoutWithColon3.Location = New System.Drawing.Point(1, 1)
        Me.ZaiFwEqualLayoutWithColon3.Name = "ZaiFwEqualLayoutWithColon3"
        Me.ZaiFwEqualLayoutWithColon3.Size = New System.Drawing.Size(106, 24)
        Me.ZaiFwEqualLayoutWithColon3.TabIndex = 11
        Me.ZaiFwEqualLayoutWithColon3.TabStop = False
        Me.ZaiFwEqualLayoutWithColon3.Text = "部門情報"
        '
        'pnlHojoOutput
        '
        Me.pnlHojoOutput.Controls.Add(Me.optHojoKamoku1)
        Me.pnlHojoOutput.Controls.Add(Me.optHojoKamoku0)
        Me.pnlHojoOutput.Controls.Add(Me.ZaiFwEqualLayoutWithColon2)
        Me.pnlHojoOutput.Location = New System.Drawing.Point(11, 50)
        Me.pnlHojoOutput.Name = "pnlHojoOutput"
        Me.pnlHojoOutput.Size = New System.Drawing.Size(376, 26)
        Me.pnlHojoOutput.TabIndex = 20
        '
        'optHojoKamoku1
        '
        Me.optHojoKamoku1.Checked = True
        Me.optHojoKamoku1.Location = New System.Drawing.Point(113, 1)
        Me.optHojoKamoku1.Name = "optHojoKamoku1"
        Me.optHojoKamoku1.Size = New System.Drawing.Size(91, 24)
        Me.optHojoKamoku1.TabIndex = 2
        Me.optHojoKamoku1.TabStop = True
        Me.optHojoKamoku1.Text = "出力する"
        '
        'optHojoKamoku0
        '
        Me.optHojoKamoku0.Location = New System.Drawing.Point(220, 1)
        Me.optHojoKamoku0.Name = "optHojoKamoku0"
        Me.optHojoKamoku0.Size = New System.Drawing.Size(116, 24)
        Me.optHojoKamoku0.TabIndex = 3
        Me.optHojoKamoku0.Text = "出力しない"
        '
        'ZaiFwEqualLayoutWithColon2
        '
        Me.ZaiFwEqualLayoutWithColon2.Location = New System.Drawing.Point(1, 1)
        Me.ZaiFwEqualLayoutWithColon2.Name = "ZaiFwEqualLayoutWithColon2"
        Me.ZaiFwEqualLayoutWithColon2.Size = New System.Drawing.Size(106, 24)
        Me.ZaiFwEqualLayoutWithColon2.TabIndex = 11
        Me.ZaiFwEqualLayoutWithColon2.TabStop = False
        Me.ZaiFwEqualLayoutWithColon2.Text = "補助科目"
        '
        'JalnorexPanel7
        '
        Me.JalnorexPanel7.Controls.Add(Me.optKanjoKamoku1)
        Me.JalnorexPanel7.Controls.Add(Me.optKanjoKamoku0)
        Me.JalnorexPanel7.Controls.Add(Me.ZaiFwEqualLayoutWithColon1)
        Me.JalnorexPanel7.Location = New System.Drawing.Point(11, 23)
        Me.JalnorexPanel7.Name = "JalnorexPanel7"
        Me.JalnorexPanel7.Size = New System.Drawing.Size(376, 26)
        Me.JalnorexPanel7.TabIndex = 19
        '
        'optKanjoKamoku1
        '
        Me.optKanjoKamoku1.Checked = True
        Me.optKanjoKamoku1.Location = New System.Drawing.Point(113, 1)
        Me.optKanjoKamoku1.Name = "optKanjoKamoku1"
        Me.optKanjoKamoku1.Size = New System.Drawing.Size(91, 24)
        Me.optKanjoKamoku1.TabIndex = 2
        Me.optKanjoKamoku1.TabStop = True
        Me.optKanjoKamoku1.Text = "出力する"
        '
        'optKanjoKamoku0
        '
        Me.optKanjoKamoku0.Location = New System.Drawing.Point(220, 1)
        Me.optKanjoKamoku0.Name = "optKanjoKamoku0"
        Me.optKanjoKamoku0.Size = New System.Drawing.Size(116, 24)
        Me.optKanjoKamoku0.TabIndex = 3
        Me.optKanjoKamoku0.Text = "出力しない"
        '
        'ZaiFwEqualLayoutWithColon1
        '
        Me.ZaiFwEqualLayoutWithColon1.Location = New System.Drawing.Point(1, 1)
        Me.ZaiFwEqualLayoutWithColon1.Name = "ZaiFwEqualLayoutWithColon1"
        Me.ZaiFwEqualLayoutWithColon1.Size = New System.Drawing.Size(106, 24)
        Me.ZaiFwEqualLayoutWithColon1.TabIndex = 11
        Me.ZaiFwEqualLayoutWithColon1.TabStop = False
        Me.ZaiFwEqualLayoutWithColon1.Text = "勘定科目"
        '
        'frmZaiSpDenshiChoboHistoryOutput
        '
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.JalnorexGroupBox3)
        Me.Controls.Add(Me.gpbSearchHistory)
        Me.Controls.Add(Me.JalnorexGroupBox2)
        Me.Controls.Add(Me.pnlKessanShiwake)
        Me.Controls.Add(Me.pnlOutputMonth)
        Me.Controls.Add(Me.pnlOutputKbn)
        Me.Etc1Caption = "部数"
        Me.Etc1Visible = True
        Me.GroupCode = New String() {"SpDenshiChoboHistory"}
        Me.HikaeVisible = False
        Me.JimushoHikaeVisible = False
        Me.JumenVisible = False
        Me.Name = "frmZaiSpDenshiChoboHistoryOutput"
        Me.OutputOrderDirection = Jalnorex.Ixvorio.Framework.Report.Engine.frmFwkPrintShijiBase.Direction.Ascending
        Me.TeishutsuVisible = False
        Me.Text = "仕訳伝票履歴出力"
        Me.Controls.SetChildIndex(Me.pnlOutputKbn, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputMonth, 0)
        Me.Controls.SetChildIndex(Me.pnlKessanShiwake, 0)
        Me.Controls.SetChildIndex(Me.JalnorexGroupBox2, 0)
        Me.Controls.SetChildIndex(Me.pnlMyNumber, 0)
        Me.Controls.SetChildIndex(Me.JalnorexPanel1, 0)
        Me.Controls.SetChildIndex(Me.btnAllClear, 0)
        Me.Controls.SetChildIndex(Me.pnlDuplex, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputShurui, 0)
        Me.Controls.SetChildIndex(Me.JalnorexGroupBox1, 0)
        Me.Controls.SetChildIndex(Me.pnlPrintShurui, 0)
        Me.Controls.SetChildIndex(Me.JalnorexPanel2, 0)
        Me.Controls.SetChildIndex(Me.uclHeader, 0)
        Me.Controls.SetChildIndex(Me.btnAllSelect, 0)
        Me.Controls.SetChildIndex(Me.JalnorexStatusBar1, 0)
        Me.Controls.SetChildIndex(Me.uclFunction, 0)
        Me.Controls.SetChildIndex(Me.gpbSearchHistory, 0)
        Me.Controls.SetChildIndex(Me.JalnorexFixGuide1, 0)
        Me.Controls.SetChildIndex(Me.JalnorexGroupBox3, 0)
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDuplex.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.pnlMyNumber.ResumeLayout(False)
        Me.pnlKessanShiwake.ResumeLayout(False)
        Me.pnlOutputMonth.ResumeLayout(False)
        Me.pnlOutputKbn.ResumeLayout(False)
        CType(Me.gpbSerialNumberRangeSelect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSerialNumberRangeSelect.ResumeLayout(False)
        Me.pnlSerialNumberRange.ResumeLayout(False)
        CType(Me.txtFromSerialNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToSerialNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbSearchHistory, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSearchHistory.ResumeLayout(False)
        Me.pnlSearchHistorySetting.ResumeLayout(False)
        CType(Me.cboSearchUserID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalnorexGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JalnorexGroupBox2.ResumeLayout(False)
        CType(Me.gpbOtherSearch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbOtherSearch.ResumeLayout(False)
        Me.pnlOtherSearch.ResumeLayout(False)
        CType(Me.txtOtherSearchKingakuTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherSearchKingakuFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherSearchToDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherSearchToMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherSearchFromDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherSearchFromMonth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSortOrder.ResumeLayout(False)
        CType(Me.JalnorexGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JalnorexGroupBox3.ResumeLayout(False)
        Me.pnlProjectOutput.ResumeLayout(False)
        Me.pnlBumonOutput.ResumeLayout(False)
        Me.pnlHojoOutput.ResumeLayout(False)
        Me.JalnorexPanel7.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
