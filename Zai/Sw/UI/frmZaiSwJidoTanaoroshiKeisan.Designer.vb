Partial Public Class frmZaiSwJidoTanaoroshiKeisan
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim SheetToolTipDataCollection1 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiSwJidoTanaoroshiKeisan))
        Me.uclShoriMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblFromMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFromToMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblToMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShohinTanaoroshiKeisan = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.dgdShohinTanaoroshiKeisan = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx()
        Me.uclTaishoUriagedaka = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclGenkaHiritsu = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblZaimuJokyoKakuZandaka = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclUriagedaka = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclKimatsuShohinTanaoroshi = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclHanbaiKanrikei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclEigyoTokubetsuSoneki = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclSeihinSeizouGenka = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclKishuShohinTanaoroshi = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclZeibikimaeSoneki = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclUriageSorieki = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclShohinSiredaka = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblShoriChuMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclGenmoHyokazon = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.txtFromMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtToMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtNowMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtUriagedaka = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKimatsuShohinTanaoroshi = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtUriageSorieki = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtZeibikimaeSoneki = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKishuShohinTanaoroshi = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtSeihinSeizouGenka = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtHanbaiKanrikei = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtShohinSiredaka = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtGenmoHyokazon = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtEigyoTokubetsuSoneki = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtTaishoUriagedaka = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtGenkaHiritsu = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        CType(Me.dgdShohinTanaoroshiKeisan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFromMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNowMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUriagedaka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKimatsuShohinTanaoroshi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUriageSorieki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeibikimaeSoneki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKishuShohinTanaoroshi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeihinSeizouGenka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHanbaiKanrikei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohinSiredaka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGenmoHyokazon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEigyoTokubetsuSoneki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTaishoUriagedaka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGenkaHiritsu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.F2KeyText = "原価比率指定"
        Me.uclBaseFunction.F3KeyText = "売上科目指定"
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.MoveShiftEnter = False
        Me.btnBaseAffirmation.TabIndex = 0
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uclBaseFixGuide.Dock = System.Windows.Forms.DockStyle.None
        '
        'uclShoriMonth
        '
        Me.uclShoriMonth.Location = New System.Drawing.Point(16, 48)
        Me.uclShoriMonth.Name = "uclShoriMonth"
        Me.uclShoriMonth.Size = New System.Drawing.Size(56, 20)
        Me.uclShoriMonth.TabIndex = 64
        Me.uclShoriMonth.TabStop = False
        Me.uclShoriMonth.Text = "処理月"
        '
        'lblFromMonth
        '
        Me.lblFromMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFromMonth.Location = New System.Drawing.Point(104, 51)
        Me.lblFromMonth.Name = "lblFromMonth"
        Me.lblFromMonth.Size = New System.Drawing.Size(24, 16)
        Me.lblFromMonth.TabIndex = 66
        Me.lblFromMonth.Text = "月"
        '
        'lblFromToMonth
        '
        Me.lblFromToMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFromToMonth.JustifyFull = True
        Me.lblFromToMonth.Location = New System.Drawing.Point(128, 51)
        Me.lblFromToMonth.Name = "lblFromToMonth"
        Me.lblFromToMonth.Size = New System.Drawing.Size(16, 16)
        Me.lblFromToMonth.TabIndex = 67
        Me.lblFromToMonth.Text = "～"
        '
        'lblToMonth
        '
        Me.lblToMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToMonth.Location = New System.Drawing.Point(176, 51)
        Me.lblToMonth.Name = "lblToMonth"
        Me.lblToMonth.Size = New System.Drawing.Size(24, 16)
        Me.lblToMonth.TabIndex = 68
        Me.lblToMonth.Text = "月"
        '
        'lblShohinTanaoroshiKeisan
        '
        Me.lblShohinTanaoroshiKeisan.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohinTanaoroshiKeisan.Location = New System.Drawing.Point(16, 92)
        Me.lblShohinTanaoroshiKeisan.Name = "lblShohinTanaoroshiKeisan"
        Me.lblShohinTanaoroshiKeisan.Size = New System.Drawing.Size(104, 16)
        Me.lblShohinTanaoroshiKeisan.TabIndex = 71
        Me.lblShohinTanaoroshiKeisan.Text = "商品棚卸計算"
        '
        'dgdShohinTanaoroshiKeisan
        '
        Me.dgdShohinTanaoroshiKeisan.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.Both
        Me.dgdShohinTanaoroshiKeisan.ColumnHeaders.Highlight = False
        Me.dgdShohinTanaoroshiKeisan.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.dgdShohinTanaoroshiKeisan.Data = CType(resources.GetObject("dgdShohinTanaoroshiKeisan.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdShohinTanaoroshiKeisan.EditType = GrapeCity.Win.ElTabelle.EditType.InPlace
        Me.dgdShohinTanaoroshiKeisan.ExitOnArrows = True
        Me.dgdShohinTanaoroshiKeisan.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.MultiRowSheetHelpKind.FROM_COLUMN_SETUP
        Me.dgdShohinTanaoroshiKeisan.KeepHighlighted = False
        Me.dgdShohinTanaoroshiKeisan.Location = New System.Drawing.Point(20, 120)
        Me.dgdShohinTanaoroshiKeisan.Name = "dgdShohinTanaoroshiKeisan"
        Me.dgdShohinTanaoroshiKeisan.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.Both
        Me.dgdShohinTanaoroshiKeisan.RowHeaders.Highlight = False
        Me.dgdShohinTanaoroshiKeisan.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdShohinTanaoroshiKeisan.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.Data
        Me.dgdShohinTanaoroshiKeisan.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.Cell
        Me.dgdShohinTanaoroshiKeisan.Size = New System.Drawing.Size(984, 146)
        Me.dgdShohinTanaoroshiKeisan.TabIndex = 5
        Me.dgdShohinTanaoroshiKeisan.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'uclTaishoUriagedaka
        '
        Me.uclTaishoUriagedaka.Location = New System.Drawing.Point(579, 284)
        Me.uclTaishoUriagedaka.Name = "uclTaishoUriagedaka"
        Me.uclTaishoUriagedaka.Size = New System.Drawing.Size(88, 20)
        Me.uclTaishoUriagedaka.TabIndex = 72
        Me.uclTaishoUriagedaka.TabStop = False
        Me.uclTaishoUriagedaka.Text = "対象売上高"
        '
        'uclGenkaHiritsu
        '
        Me.uclGenkaHiritsu.Location = New System.Drawing.Point(839, 284)
        Me.uclGenkaHiritsu.Name = "uclGenkaHiritsu"
        Me.uclGenkaHiritsu.Size = New System.Drawing.Size(88, 20)
        Me.uclGenkaHiritsu.TabIndex = 74
        Me.uclGenkaHiritsu.TabStop = False
        Me.uclGenkaHiritsu.Text = "原価比率"
        '
        'lblZaimuJokyoKakuZandaka
        '
        Me.lblZaimuJokyoKakuZandaka.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZaimuJokyoKakuZandaka.Location = New System.Drawing.Point(16, 328)
        Me.lblZaimuJokyoKakuZandaka.Name = "lblZaimuJokyoKakuZandaka"
        Me.lblZaimuJokyoKakuZandaka.Size = New System.Drawing.Size(120, 16)
        Me.lblZaimuJokyoKakuZandaka.TabIndex = 76
        Me.lblZaimuJokyoKakuZandaka.Text = "財務状況各残高"
        '
        'uclUriagedaka
        '
        Me.uclUriagedaka.Location = New System.Drawing.Point(68, 360)
        Me.uclUriagedaka.Name = "uclUriagedaka"
        Me.uclUriagedaka.Size = New System.Drawing.Size(120, 20)
        Me.uclUriagedaka.TabIndex = 77
        Me.uclUriagedaka.TabStop = False
        Me.uclUriagedaka.Text = "売　上　高"
        '
        'uclKimatsuShohinTanaoroshi
        '
        Me.uclKimatsuShohinTanaoroshi.Location = New System.Drawing.Point(68, 392)
        Me.uclKimatsuShohinTanaoroshi.Name = "uclKimatsuShohinTanaoroshi"
        Me.uclKimatsuShohinTanaoroshi.Size = New System.Drawing.Size(120, 20)
        Me.uclKimatsuShohinTanaoroshi.TabIndex = 78
        Me.uclKimatsuShohinTanaoroshi.TabStop = False
        Me.uclKimatsuShohinTanaoroshi.Text = "期末商品棚卸"
        '
        'uclHanbaiKanrikei
        '
        Me.uclHanbaiKanrikei.Location = New System.Drawing.Point(360, 424)
        Me.uclHanbaiKanrikei.Name = "uclHanbaiKanrikei"
        Me.uclHanbaiKanrikei.Size = New System.Drawing.Size(120, 20)
        Me.uclHanbaiKanrikei.TabIndex = 79
        Me.uclHanbaiKanrikei.TabStop = False
        Me.uclHanbaiKanrikei.Text = "販売管理計"
        '
        'uclEigyoTokubetsuSoneki
        '
        Me.uclEigyoTokubetsuSoneki.Location = New System.Drawing.Point(652, 424)
        Me.uclEigyoTokubetsuSoneki.Name = "uclEigyoTokubetsuSoneki"
        Me.uclEigyoTokubetsuSoneki.Size = New System.Drawing.Size(120, 20)
        Me.uclEigyoTokubetsuSoneki.TabIndex = 85
        Me.uclEigyoTokubetsuSoneki.TabStop = False
        Me.uclEigyoTokubetsuSoneki.Text = "営業．特別損益"
        '
        'uclSeihinSeizouGenka
        '
        Me.uclSeihinSeizouGenka.Location = New System.Drawing.Point(360, 392)
        Me.uclSeihinSeizouGenka.Name = "uclSeihinSeizouGenka"
        Me.uclSeihinSeizouGenka.Size = New System.Drawing.Size(120, 20)
        Me.uclSeihinSeizouGenka.TabIndex = 84
        Me.uclSeihinSeizouGenka.TabStop = False
        Me.uclSeihinSeizouGenka.Text = "製品製造原価"
        '
        'uclKishuShohinTanaoroshi
        '
        Me.uclKishuShohinTanaoroshi.Location = New System.Drawing.Point(360, 360)
        Me.uclKishuShohinTanaoroshi.Name = "uclKishuShohinTanaoroshi"
        Me.uclKishuShohinTanaoroshi.Size = New System.Drawing.Size(120, 20)
        Me.uclKishuShohinTanaoroshi.TabIndex = 83
        Me.uclKishuShohinTanaoroshi.TabStop = False
        Me.uclKishuShohinTanaoroshi.Text = "期首商品棚卸"
        '
        'uclZeibikimaeSoneki
        '
        Me.uclZeibikimaeSoneki.Location = New System.Drawing.Point(68, 456)
        Me.uclZeibikimaeSoneki.Name = "uclZeibikimaeSoneki"
        Me.uclZeibikimaeSoneki.Size = New System.Drawing.Size(120, 20)
        Me.uclZeibikimaeSoneki.TabIndex = 91
        Me.uclZeibikimaeSoneki.TabStop = False
        Me.uclZeibikimaeSoneki.Text = "税引前損益"
        '
        'uclUriageSorieki
        '
        Me.uclUriageSorieki.Location = New System.Drawing.Point(68, 424)
        Me.uclUriageSorieki.Name = "uclUriageSorieki"
        Me.uclUriageSorieki.Size = New System.Drawing.Size(120, 20)
        Me.uclUriageSorieki.TabIndex = 90
        Me.uclUriageSorieki.TabStop = False
        Me.uclUriageSorieki.Text = "売上総利益"
        '
        'uclShohinSiredaka
        '
        Me.uclShohinSiredaka.Location = New System.Drawing.Point(652, 360)
        Me.uclShohinSiredaka.Name = "uclShohinSiredaka"
        Me.uclShohinSiredaka.Size = New System.Drawing.Size(120, 20)
        Me.uclShohinSiredaka.TabIndex = 89
        Me.uclShohinSiredaka.TabStop = False
        Me.uclShohinSiredaka.Text = "商品仕入高"
        '
        'lblShoriChuMonth
        '
        Me.lblShoriChuMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShoriChuMonth.Location = New System.Drawing.Point(168, 92)
        Me.lblShoriChuMonth.Name = "lblShoriChuMonth"
        Me.lblShoriChuMonth.Size = New System.Drawing.Size(72, 16)
        Me.lblShoriChuMonth.TabIndex = 68
        Me.lblShoriChuMonth.Text = "月処理中"
        '
        'uclGenmoHyokazon
        '
        Me.uclGenmoHyokazon.Location = New System.Drawing.Point(652, 392)
        Me.uclGenmoHyokazon.Name = "uclGenmoHyokazon"
        Me.uclGenmoHyokazon.Size = New System.Drawing.Size(120, 20)
        Me.uclGenmoHyokazon.TabIndex = 84
        Me.uclGenmoHyokazon.TabStop = False
        Me.uclGenmoHyokazon.Text = "棚卸減耗・評価損"
        '
        'txtFromMonth
        '
        Me.txtFromMonth.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFromMonth.CalculateValue = New Decimal(New Integer() {4, 0, 0, 0})
        Me.txtFromMonth.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtFromMonth.DisabledForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFromMonth.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###", "", "", "-", "", "0", "")
        Me.txtFromMonth.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFromMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFromMonth.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###", "", "", "-", "", "0", "")
        Me.txtFromMonth.Location = New System.Drawing.Point(80, 48)
        Me.txtFromMonth.MaxValue = New Decimal(New Integer() {ColIndexHasseiKbn, 0, 0, 0})
        Me.txtFromMonth.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtFromMonth.Name = "txtFromMonth"
        Me.txtFromMonth.ReadOnly = True
        Me.txtFromMonth.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.ValidateAndMoveToNextControl, GrapeCity.Win.Input.KeyActions.ValidateAndMoveToPrevControl})
        Me.txtFromMonth.Size = New System.Drawing.Size(24, 20)
        Me.txtFromMonth.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.None, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFromMonth.TabIndex = 93
        Me.txtFromMonth.TabStop = False
        Me.txtFromMonth.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'txtToMonth
        '
        Me.txtToMonth.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtToMonth.CalculateValue = New Decimal(New Integer() {ColIndexTanaoroshiKingaku, 0, 0, 0})
        Me.txtToMonth.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtToMonth.DisabledForeColor = System.Drawing.SystemColors.WindowText
        Me.txtToMonth.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###", "", "", "-", "", "0", "")
        Me.txtToMonth.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtToMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToMonth.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###", "", "", "-", "", "0", "")
        Me.txtToMonth.Location = New System.Drawing.Point(152, 48)
        Me.txtToMonth.MaxValue = New Decimal(New Integer() {ColIndexHasseiKbn, 0, 0, 0})
        Me.txtToMonth.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtToMonth.Name = "txtToMonth"
        Me.txtToMonth.ReadOnly = True
        Me.txtToMonth.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.ValidateAndMoveToNextControl, GrapeCity.Win.Input.KeyActions.ValidateAndMoveToPrevControl})
        Me.txtToMonth.Size = New System.Drawing.Size(24, 20)
        Me.txtToMonth.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.None, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtToMonth.TabIndex = 93
        Me.txtToMonth.TabStop = False
        Me.txtToMonth.Value = New Decimal(New Integer() {ColIndexTanaoroshiKingaku, 0, 0, 0})
        '
        'txtNowMonth
        '
        Me.txtNowMonth.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNowMonth.CalculateValue = New Decimal(New Integer() {4, 0, 0, 0})
        Me.txtNowMonth.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtNowMonth.DisabledForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNowMonth.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###", "", "", "-", "", "0", "")
        Me.txtNowMonth.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNowMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNowMonth.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###", "", "", "-", "", "0", "")
        Me.txtNowMonth.Location = New System.Drawing.Point(136, 89)
        Me.txtNowMonth.MaxValue = New Decimal(New Integer() {ColIndexHasseiKbn, 0, 0, 0})
        Me.txtNowMonth.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtNowMonth.Name = "txtNowMonth"
        Me.txtNowMonth.ReadOnly = True
        Me.txtNowMonth.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.ValidateAndMoveToNextControl, GrapeCity.Win.Input.KeyActions.ValidateAndMoveToPrevControl})
        Me.txtNowMonth.Size = New System.Drawing.Size(24, 20)
        Me.txtNowMonth.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.None, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNowMonth.TabIndex = 93
        Me.txtNowMonth.TabStop = False
        Me.txtNowMonth.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'txtUriagedaka
        '
        Me.txtUriagedaka.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtUriagedaka.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtUriagedaka.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtUriagedaka.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtUriagedaka.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtUriagedaka.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUriagedaka.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtUriagedaka.Location = New System.Drawing.Point(196, 360)
        Me.txtUriagedaka.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtUriagedaka.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtUriagedaka.Name = "txtUriagedaka"
        Me.txtUriagedaka.ReadOnly = True
        Me.txtUriagedaka.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.ValidateAndMoveToNextControl, GrapeCity.Win.Input.KeyActions.ValidateAndMoveToPrevControl})
        Me.txtUriagedaka.Size = New System.Drawing.Size(152, 20)
        Me.txtUriagedaka.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.None, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtUriagedaka.TabIndex = 96
        Me.txtUriagedaka.TabStop = False
        Me.txtUriagedaka.Value = Nothing
        '
        'txtKimatsuShohinTanaoroshi
        '
        Me.txtKimatsuShohinTanaoroshi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKimatsuShohinTanaoroshi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKimatsuShohinTanaoroshi.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtKimatsuShohinTanaoroshi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKimatsuShohinTanaoroshi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuShohinTanaoroshi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKimatsuShohinTanaoroshi.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKimatsuShohinTanaoroshi.Location = New System.Drawing.Point(196, 392)
        Me.txtKimatsuShohinTanaoroshi.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtKimatsuShohinTanaoroshi.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtKimatsuShohinTanaoroshi.Name = "txtKimatsuShohinTanaoroshi"
        Me.txtKimatsuShohinTanaoroshi.ReadOnly = True
        Me.txtKimatsuShohinTanaoroshi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.ValidateAndMoveToNextControl, GrapeCity.Win.Input.KeyActions.ValidateAndMoveToPrevControl})
        Me.txtKimatsuShohinTanaoroshi.Size = New System.Drawing.Size(152, 20)
        Me.txtKimatsuShohinTanaoroshi.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.None, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuShohinTanaoroshi.TabIndex = 97
        Me.txtKimatsuShohinTanaoroshi.TabStop = False
        Me.txtKimatsuShohinTanaoroshi.Value = Nothing
        '
        'txtUriageSorieki
        '
        Me.txtUriageSorieki.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtUriageSorieki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtUriageSorieki.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtUriageSorieki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtUriageSorieki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtUriageSorieki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUriageSorieki.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtUriageSorieki.Location = New System.Drawing.Point(196, 424)
        Me.txtUriageSorieki.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtUriageSorieki.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtUriageSorieki.Name = "txtUriageSorieki"
        Me.txtUriageSorieki.ReadOnly = True
        Me.txtUriageSorieki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.ValidateAndMoveToNextControl, GrapeCity.Win.Input.KeyActions.ValidateAndMoveToPrevControl})
        Me.txtUriageSorieki.Size = New System.Drawing.Size(152, 20)
        Me.txtUriageSorieki.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.None, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtUriageSorieki.TabIndex = 98
        Me.txtUriageSorieki.TabStop = False
        Me.txtUriageSorieki.Value = Nothing
        '
        'txtZeibikimaeSoneki
        '
        Me.txtZeibikimaeSoneki.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeibikimaeSoneki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeibikimaeSoneki.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtZeibikimaeSoneki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtZeibikimaeSoneki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZeibikimaeSoneki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeibikimaeSoneki.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtZeibikimaeSoneki.Location = New System.Drawing.Point(196, 456)
        Me.txtZeibikimaeSoneki.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtZeibikimaeSoneki.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtZeibikimaeSoneki.Name = "txtZeibikimaeSoneki"
        Me.txtZeibikimaeSoneki.ReadOnly = True
        Me.txtZeibikimaeSoneki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.ValidateAndMoveToNextControl, GrapeCity.Win.Input.KeyActions.ValidateAndMoveToPrevControl})
        Me.txtZeibikimaeSoneki.Size = New System.Drawing.Size(152, 20)
        Me.txtZeibikimaeSoneki.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.None, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZeibikimaeSoneki.TabIndex = 99
        Me.txtZeibikimaeSoneki.TabStop = False
        Me.txtZeibikimaeSoneki.Value = Nothing
        '
        'txtKishuShohinTanaoroshi
        '
        Me.txtKishuShohinTanaoroshi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKishuShohinTanaoroshi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKishuShohinTanaoroshi.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtKishuShohinTanaoroshi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKishuShohinTanaoroshi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKishuShohinTanaoroshi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKishuShohinTanaoroshi.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKishuShohinTanaoroshi.Location = New System.Drawing.Point(488, 360)
        Me.txtKishuShohinTanaoroshi.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtKishuShohinTanaoroshi.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtKishuShohinTanaoroshi.Name = "txtKishuShohinTanaoroshi"
        Me.txtKishuShohinTanaoroshi.ReadOnly = True
        Me.txtKishuShohinTanaoroshi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.ValidateAndMoveToNextControl, GrapeCity.Win.Input.KeyActions.ValidateAndMoveToPrevControl})
        Me.txtKishuShohinTanaoroshi.Size = New System.Drawing.Size(152, 20)
        Me.txtKishuShohinTanaoroshi.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.None, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKishuShohinTanaoroshi.TabIndex = 100
        Me.txtKishuShohinTanaoroshi.TabStop = False
        Me.txtKishuShohinTanaoroshi.Value = Nothing
        '
        'txtSeihinSeizouGenka
        '
        Me.txtSeihinSeizouGenka.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSeihinSeizouGenka.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSeihinSeizouGenka.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtSeihinSeizouGenka.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSeihinSeizouGenka.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSeihinSeizouGenka.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSeihinSeizouGenka.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSeihinSeizouGenka.Location = New System.Drawing.Point(488, 392)
        Me.txtSeihinSeizouGenka.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSeihinSeizouGenka.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtSeihinSeizouGenka.Name = "txtSeihinSeizouGenka"
        Me.txtSeihinSeizouGenka.ReadOnly = True
        Me.txtSeihinSeizouGenka.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.ValidateAndMoveToNextControl, GrapeCity.Win.Input.KeyActions.ValidateAndMoveToPrevControl})
        Me.txtSeihinSeizouGenka.Size = New System.Drawing.Size(152, 20)
        Me.txtSeihinSeizouGenka.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.None, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSeihinSeizouGenka.TabIndex = 101
        Me.txtSeihinSeizouGenka.TabStop = False
        Me.txtSeihinSeizouGenka.Value = Nothing
        '
        'txtHanbaiKanrikei
        '
        Me.txtHanbaiKanrikei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHanbaiKanrikei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHanbaiKanrikei.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtHanbaiKanrikei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHanbaiKanrikei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHanbaiKanrikei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHanbaiKanrikei.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHanbaiKanrikei.Location = New System.Drawing.Point(488, 424)
        Me.txtHanbaiKanrikei.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtHanbaiKanrikei.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtHanbaiKanrikei.Name = "txtHanbaiKanrikei"
        Me.txtHanbaiKanrikei.ReadOnly = True
        Me.txtHanbaiKanrikei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.ValidateAndMoveToNextControl, GrapeCity.Win.Input.KeyActions.ValidateAndMoveToPrevControl})
        Me.txtHanbaiKanrikei.Size = New System.Drawing.Size(152, 20)
        Me.txtHanbaiKanrikei.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.None, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHanbaiKanrikei.TabIndex = 102
        Me.txtHanbaiKanrikei.TabStop = False
        Me.txtHanbaiKanrikei.Value = Nothing
        '
        'txtShohinSiredaka
        '
        Me.txtShohinSiredaka.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShohinSiredaka.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShohinSiredaka.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtShohinSiredaka.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShohinSiredaka.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShohinSiredaka.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShohinSiredaka.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShohinSiredaka.Location = New System.Drawing.Point(780, 360)
        Me.txtShohinSiredaka.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtShohinSiredaka.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtShohinSiredaka.Name = "txtShohinSiredaka"
        Me.txtShohinSiredaka.ReadOnly = True
        Me.txtShohinSiredaka.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.ValidateAndMoveToNextControl, GrapeCity.Win.Input.KeyActions.ValidateAndMoveToPrevControl})
        Me.txtShohinSiredaka.Size = New System.Drawing.Size(152, 20)
        Me.txtShohinSiredaka.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.None, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShohinSiredaka.TabIndex = 103
        Me.txtShohinSiredaka.TabStop = False
        Me.txtShohinSiredaka.Value = Nothing
        '
        'txtGenmoHyokazon
        '
        Me.txtGenmoHyokazon.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGenmoHyokazon.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGenmoHyokazon.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtGenmoHyokazon.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGenmoHyokazon.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtGenmoHyokazon.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGenmoHyokazon.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGenmoHyokazon.Location = New System.Drawing.Point(780, 392)
        Me.txtGenmoHyokazon.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtGenmoHyokazon.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtGenmoHyokazon.Name = "txtGenmoHyokazon"
        Me.txtGenmoHyokazon.ReadOnly = True
        Me.txtGenmoHyokazon.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.ValidateAndMoveToNextControl, GrapeCity.Win.Input.KeyActions.ValidateAndMoveToPrevControl})
        Me.txtGenmoHyokazon.Size = New System.Drawing.Size(152, 20)
        Me.txtGenmoHyokazon.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.None, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtGenmoHyokazon.TabIndex = 104
        Me.txtGenmoHyokazon.TabStop = False
        Me.txtGenmoHyokazon.Value = Nothing
        '
        'txtEigyoTokubetsuSoneki
        '
        Me.txtEigyoTokubetsuSoneki.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtEigyoTokubetsuSoneki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtEigyoTokubetsuSoneki.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtEigyoTokubetsuSoneki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtEigyoTokubetsuSoneki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtEigyoTokubetsuSoneki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtEigyoTokubetsuSoneki.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtEigyoTokubetsuSoneki.Location = New System.Drawing.Point(780, 424)
        Me.txtEigyoTokubetsuSoneki.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtEigyoTokubetsuSoneki.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtEigyoTokubetsuSoneki.Name = "txtEigyoTokubetsuSoneki"
        Me.txtEigyoTokubetsuSoneki.ReadOnly = True
        Me.txtEigyoTokubetsuSoneki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.ValidateAndMoveToNextControl, GrapeCity.Win.Input.KeyActions.ValidateAndMoveToPrevControl})
        Me.txtEigyoTokubetsuSoneki.Size = New System.Drawing.Size(152, 20)
        Me.txtEigyoTokubetsuSoneki.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.None, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtEigyoTokubetsuSoneki.TabIndex = 105
        Me.txtEigyoTokubetsuSoneki.TabStop = False
        Me.txtEigyoTokubetsuSoneki.Value = Nothing
        '
        'txtTaishoUriagedaka
        '
        Me.txtTaishoUriagedaka.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTaishoUriagedaka.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTaishoUriagedaka.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtTaishoUriagedaka.DisabledForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTaishoUriagedaka.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTaishoUriagedaka.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTaishoUriagedaka.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTaishoUriagedaka.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTaishoUriagedaka.Location = New System.Drawing.Point(675, 284)
        Me.txtTaishoUriagedaka.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtTaishoUriagedaka.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtTaishoUriagedaka.Name = "txtTaishoUriagedaka"
        Me.txtTaishoUriagedaka.ReadOnly = True
        Me.txtTaishoUriagedaka.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.ValidateAndMoveToNextControl, GrapeCity.Win.Input.KeyActions.ValidateAndMoveToPrevControl})
        Me.txtTaishoUriagedaka.Size = New System.Drawing.Size(152, 20)
        Me.txtTaishoUriagedaka.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.None, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTaishoUriagedaka.TabIndex = 106
        Me.txtTaishoUriagedaka.TabStop = False
        Me.txtTaishoUriagedaka.Value = Nothing
        '
        'txtGenkaHiritsu
        '
        Me.txtGenkaHiritsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGenkaHiritsu.CalculateValue = New Decimal(New Integer() {10000, 0, 0, 131072})
        Me.txtGenkaHiritsu.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtGenkaHiritsu.DisabledForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGenkaHiritsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.00", "", "", "-", "", "0", "")
        Me.txtGenkaHiritsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtGenkaHiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGenkaHiritsu.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.00", "", "", "-", "", "0", "")
        Me.txtGenkaHiritsu.Location = New System.Drawing.Point(931, 284)
        Me.txtGenkaHiritsu.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.txtGenkaHiritsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGenkaHiritsu.Name = "txtGenkaHiritsu"
        Me.txtGenkaHiritsu.ReadOnly = True
        Me.txtGenkaHiritsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.RemoveCurrentNumericPart, GrapeCity.Win.Input.KeyActions.ValidateAndMoveToNextControl, GrapeCity.Win.Input.KeyActions.ValidateAndMoveToPrevControl})
        Me.txtGenkaHiritsu.Size = New System.Drawing.Size(64, 20)
        Me.txtGenkaHiritsu.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.None, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtGenkaHiritsu.TabIndex = 107
        Me.txtGenkaHiritsu.TabStop = False
        Me.txtGenkaHiritsu.Value = New Decimal(New Integer() {10000, 0, 0, 131072})
        '
        'frmZaiSwJidoTanaoroshiKeisan
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, ColIndexTanaoroshiKingaku)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.txtGenkaHiritsu)
        Me.Controls.Add(Me.txtTaishoUriagedaka)
        Me.Controls.Add(Me.txtEigyoTokubetsuSoneki)
        Me.Controls.Add(Me.txtGenmoHyokazon)
        Me.Controls.Add(Me.txtShohinSiredaka)
        Me.Controls.Add(Me.txtHanbaiKanrikei)
        Me.Controls.Add(Me.txtSeihinSeizouGenka)
        Me.Controls.Add(Me.txtKishuShohinTanaoroshi)
        Me.Controls.Add(Me.txtZeibikimaeSoneki)
        Me.Controls.Add(Me.txtUriageSorieki)
        Me.Controls.Add(Me.txtKimatsuShohinTanaoroshi)
        Me.Controls.Add(Me.txtUriagedaka)
        Me.Controls.Add(Me.txtFromMonth)
        Me.Controls.Add(Me.uclZeibikimaeSoneki)
        Me.Controls.Add(Me.uclUriageSorieki)
        Me.Controls.Add(Me.uclShohinSiredaka)
        Me.Controls.Add(Me.uclEigyoTokubetsuSoneki)
        Me.Controls.Add(Me.uclSeihinSeizouGenka)
        Me.Controls.Add(Me.uclKishuShohinTanaoroshi)
        Me.Controls.Add(Me.uclHanbaiKanrikei)
        Me.Controls.Add(Me.uclKimatsuShohinTanaoroshi)
        Me.Controls.Add(Me.uclUriagedaka)
        Me.Controls.Add(Me.lblZaimuJokyoKakuZandaka)
        Me.Controls.Add(Me.uclGenkaHiritsu)
        Me.Controls.Add(Me.uclTaishoUriagedaka)
        Me.Controls.Add(Me.dgdShohinTanaoroshiKeisan)
        Me.Controls.Add(Me.lblShohinTanaoroshiKeisan)
        Me.Controls.Add(Me.lblToMonth)
        Me.Controls.Add(Me.lblFromToMonth)
        Me.Controls.Add(Me.lblFromMonth)
        Me.Controls.Add(Me.uclShoriMonth)
        Me.Controls.Add(Me.lblShoriChuMonth)
        Me.Controls.Add(Me.uclGenmoHyokazon)
        Me.Controls.Add(Me.txtToMonth)
        Me.Controls.Add(Me.txtNowMonth)
        Me.Name = "frmZaiSwJidoTanaoroshiKeisan"
        Me.Text = "自動棚卸計算"
        Me.SubModeUseExclusionUserID = True
        Me.Controls.SetChildIndex(Me.txtNowMonth, 0)
        Me.Controls.SetChildIndex(Me.txtToMonth, 0)
        Me.Controls.SetChildIndex(Me.uclGenmoHyokazon, 0)
        Me.Controls.SetChildIndex(Me.lblShoriChuMonth, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.uclShoriMonth, 0)
        Me.Controls.SetChildIndex(Me.lblFromMonth, 0)
        Me.Controls.SetChildIndex(Me.lblFromToMonth, 0)
        Me.Controls.SetChildIndex(Me.lblToMonth, 0)
        Me.Controls.SetChildIndex(Me.lblShohinTanaoroshiKeisan, 0)
        Me.Controls.SetChildIndex(Me.dgdShohinTanaoroshiKeisan, 0)
        Me.Controls.SetChildIndex(Me.uclTaishoUriagedaka, 0)
        Me.Controls.SetChildIndex(Me.uclGenkaHiritsu, 0)
        Me.Controls.SetChildIndex(Me.lblZaimuJokyoKakuZandaka, 0)
        Me.Controls.SetChildIndex(Me.uclUriagedaka, 0)
        Me.Controls.SetChildIndex(Me.uclKimatsuShohinTanaoroshi, 0)
        Me.Controls.SetChildIndex(Me.uclHanbaiKanrikei, 0)
        Me.Controls.SetChildIndex(Me.uclKishuShohinTanaoroshi, 0)
        Me.Controls.SetChildIndex(Me.uclSeihinSeizouGenka, 0)
        Me.Controls.SetChildIndex(Me.uclEigyoTokubetsuSoneki, 0)
        Me.Controls.SetChildIndex(Me.uclShohinSiredaka, 0)
        Me.Controls.SetChildIndex(Me.uclUriageSorieki, 0)
        Me.Controls.SetChildIndex(Me.uclZeibikimaeSoneki, 0)
        Me.Controls.SetChildIndex(Me.txtFromMonth, 0)
        Me.Controls.SetChildIndex(Me.txtUriagedaka, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.txtKimatsuShohinTanaoroshi, 0)
        Me.Controls.SetChildIndex(Me.txtUriageSorieki, 0)
        Me.Controls.SetChildIndex(Me.txtZeibikimaeSoneki, 0)
        Me.Controls.SetChildIndex(Me.txtKishuShohinTanaoroshi, 0)
        Me.Controls.SetChildIndex(Me.txtSeihinSeizouGenka, 0)
        Me.Controls.SetChildIndex(Me.txtHanbaiKanrikei, 0)
        Me.Controls.SetChildIndex(Me.txtShohinSiredaka, 0)
        Me.Controls.SetChildIndex(Me.txtGenmoHyokazon, 0)
        Me.Controls.SetChildIndex(Me.txtEigyoTokubetsuSoneki, 0)
        Me.Controls.SetChildIndex(Me.txtTaishoUriagedaka, 0)
        Me.Controls.SetChildIndex(Me.txtGenkaHiritsu, 0)
        CType(Me.dgdShohinTanaoroshiKeisan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFromMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNowMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUriagedaka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKimatsuShohinTanaoroshi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUriageSorieki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeibikimaeSoneki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKishuShohinTanaoroshi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeihinSeizouGenka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHanbaiKanrikei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohinSiredaka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGenmoHyokazon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEigyoTokubetsuSoneki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTaishoUriagedaka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGenkaHiritsu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub
End Class
