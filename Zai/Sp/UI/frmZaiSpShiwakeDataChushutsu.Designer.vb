<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiSpShiwakeDataChushutsu
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナに必要です。
    Private components As System.ComponentModel.IContainer

    Private WithEvents btnSansho As Framework.UI.JalnorexButton

    Private WithEvents uclDenpyoSearch As Zai.Fw.UI.ZaiFwSlipSearch
    Private WithEvents uclFromMonth As Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Private WithEvents lblFromMonth As Framework.UI.JalnorexLabel
    Private WithEvents lblFromTo As Framework.UI.JalnorexLabel
    Private WithEvents lblToMonth As Framework.UI.JalnorexLabel
    Private WithEvents uclToMonth As Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Private WithEvents dgdChushutsuKomoku As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents uclKessanShiwake As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optKessanShiwake0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKessanShiwake1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKessanShiwake2 As Framework.UI.JalnorexRadioButton
    Private WithEvents uclExportPattern As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents cboExportPattern As Framework.UI.JalnorexComboEditor
    Private WithEvents txtExportData As Framework.UI.JalnorexTextEditor
    Private WithEvents uclExportTsuki As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents shtExportKomoku As Framework.UI.JalnorexSheetEx
    Private WithEvents uclExportData As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optKiKbnToki As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKiKbn As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlKiKbn As Framework.UI.JalnorexPanel
    Friend WithEvents optKikbnYokki As Framework.UI.JalnorexRadioButton
    Friend WithEvents eprPathError As System.Windows.Forms.ErrorProvider

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim SheetToolTipDataCollection1 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiSpShiwakeDataChushutsu))
        Me.uclExportPattern = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.cboExportPattern = New Framework.UI.JalnorexComboEditor()
        Me.txtExportData = New Framework.UI.JalnorexTextEditor()
        Me.btnSansho = New Framework.UI.JalnorexButton()
        Me.uclExportTsuki = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclFromMonth = New Zai.Fw.UI.ZaiFwTsukiAppointTextEditor()
        Me.lblFromMonth = New Framework.UI.JalnorexLabel()
        Me.lblFromTo = New Framework.UI.JalnorexLabel()
        Me.lblToMonth = New Framework.UI.JalnorexLabel()
        Me.uclToMonth = New Zai.Fw.UI.ZaiFwTsukiAppointTextEditor()
        Me.uclDenpyoSearch = New Zai.Fw.UI.ZaiFwSlipSearch()
        Me.dgdChushutsuKomoku = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtExportKomoku = New Framework.UI.JalnorexSheetEx()
        Me.uclExportData = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclKessanShiwake = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optKessanShiwake0 = New Framework.UI.JalnorexRadioButton()
        Me.optKessanShiwake1 = New Framework.UI.JalnorexRadioButton()
        Me.optKessanShiwake2 = New Framework.UI.JalnorexRadioButton()
        Me.optKikbnYokki = New Framework.UI.JalnorexRadioButton()
        Me.optKiKbnToki = New Framework.UI.JalnorexRadioButton()
        Me.uclKiKbn = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlKiKbn = New Framework.UI.JalnorexPanel()
        Me.eprPathError = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.cboExportPattern, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExportData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdChushutsuKomoku.SuspendLayout()
        CType(Me.shtExportKomoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKiKbn.SuspendLayout()
        CType(Me.eprPathError, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "開始"
        Me.uclBaseFunction.F7KeyText = "抽出ﾊﾟﾀｰﾝ登録"
        Me.uclBaseFunction.F8KeyText = "抽出ﾊﾟﾀｰﾝ削除"
        Me.uclBaseFunction.SF2KeyText = "案内前進"
        Me.uclBaseFunction.SF3KeyText = "案内後退"
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後退"
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.Location = New System.Drawing.Point(1217, 631)
        Me.btnBaseAffirmation.Visible = False
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.UseConfirmArea = False
        '
        'uclExportPattern
        '
        Me.uclExportPattern.Location = New System.Drawing.Point(16, 48)
        Me.uclExportPattern.Name = "uclExportPattern"
        Me.uclExportPattern.Size = New System.Drawing.Size(112, 20)
        Me.uclExportPattern.TabIndex = 0
        Me.uclExportPattern.TabStop = False
        Me.uclExportPattern.Text = "抽出パターン"
        '
        'cboExportPattern
        '
        Me.cboExportPattern.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Auto]
        Me.cboExportPattern.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboExportPattern.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboExportPattern.Location = New System.Drawing.Point(128, 48)
        Me.cboExportPattern.MaxLength = 20
        Me.cboExportPattern.Name = "cboExportPattern"
        Me.cboExportPattern.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.cboExportPattern.Size = New System.Drawing.Size(176, 20)
        Me.cboExportPattern.TabIndex = 0
        Me.cboExportPattern.Value = ""
        '
        'txtExportData
        '
        Me.txtExportData.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtExportData.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtExportData.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtExportData.Location = New System.Drawing.Point(416, 72)
        Me.txtExportData.Name = "txtExportData"
        Me.txtExportData.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtExportData.Size = New System.Drawing.Size(440, 20)
        Me.txtExportData.TabIndex = 1
        '
        'btnSansho
        '
        Me.btnSansho.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnSansho.ExecuteEnterClick = False
        Me.btnSansho.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSansho.Location = New System.Drawing.Point(874, 64)
        Me.btnSansho.MoveShiftEnter = True
        Me.btnSansho.Name = "btnSansho"
        Me.btnSansho.Size = New System.Drawing.Size(88, 32)
        Me.btnSansho.TabIndex = 2
        Me.btnSansho.Text = "参照"
        Me.btnSansho.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'uclExportTsuki
        '
        Me.uclExportTsuki.Location = New System.Drawing.Point(280, 152)
        Me.uclExportTsuki.Name = "uclExportTsuki"
        Me.uclExportTsuki.Size = New System.Drawing.Size(72, 20)
        Me.uclExportTsuki.TabIndex = 68
        Me.uclExportTsuki.TabStop = False
        Me.uclExportTsuki.Text = "抽出月"
        '
        'uclFromMonth
        '
        Me.uclFromMonth.GuideData = Nothing
        Me.uclFromMonth.Location = New System.Drawing.Point(360, 152)
        Me.uclFromMonth.Modified = False
        Me.uclFromMonth.Name = "uclFromMonth"
        Me.uclFromMonth.ShiwakeStartCheck = True
        Me.uclFromMonth.Size = New System.Drawing.Size(24, 20)
        Me.uclFromMonth.TabIndex = 4
        Me.uclFromMonth.Value = Nothing
        '
        'lblFromMonth
        '
        Me.lblFromMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFromMonth.Location = New System.Drawing.Point(384, 152)
        Me.lblFromMonth.Name = "lblFromMonth"
        Me.lblFromMonth.Size = New System.Drawing.Size(16, 16)
        Me.lblFromMonth.TabIndex = 71
        Me.lblFromMonth.Text = "月"
        '
        'lblFromTo
        '
        Me.lblFromTo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFromTo.Location = New System.Drawing.Point(408, 152)
        Me.lblFromTo.Name = "lblFromTo"
        Me.lblFromTo.Size = New System.Drawing.Size(16, 16)
        Me.lblFromTo.TabIndex = 72
        Me.lblFromTo.Text = "～"
        '
        'lblToMonth
        '
        Me.lblToMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToMonth.Location = New System.Drawing.Point(456, 152)
        Me.lblToMonth.Name = "lblToMonth"
        Me.lblToMonth.Size = New System.Drawing.Size(16, 16)
        Me.lblToMonth.TabIndex = 74
        Me.lblToMonth.Text = "月"
        '
        'uclToMonth
        '
        Me.uclToMonth.GuideData = Nothing
        Me.uclToMonth.Location = New System.Drawing.Point(432, 152)
        Me.uclToMonth.Modified = False
        Me.uclToMonth.Name = "uclToMonth"
        Me.uclToMonth.ShiwakeStartCheck = True
        Me.uclToMonth.Size = New System.Drawing.Size(24, 20)
        Me.uclToMonth.TabIndex = 5
        Me.uclToMonth.Value = Nothing
        '
        'uclDenpyoSearch
        '
        Me.uclDenpyoSearch.AccessibleRole = System.Windows.Forms.AccessibleRole.PageTabList
        Me.uclDenpyoSearch.BumonNaibuIDFrom = -1
        Me.uclDenpyoSearch.BumonNaibuIDTo = -1
        Me.uclDenpyoSearch.KiKbn = Zai.Fw.Data.ZaiFwConst.KiKbn.Toki
        Me.uclDenpyoSearch.Location = New System.Drawing.Point(280, 232)
        Me.uclDenpyoSearch.Name = "uclDenpyoSearch"
        Me.uclDenpyoSearch.Size = New System.Drawing.Size(480, 184)
        Me.uclDenpyoSearch.TabIndex = 9
        Me.uclDenpyoSearch.ZeikomiSanmanKbn = 0
        '
        'dgdChushutsuKomoku
        '
        Me.dgdChushutsuKomoku.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdChushutsuKomoku.Controls.Add(Me.shtExportKomoku)
        Me.dgdChushutsuKomoku.KeepHighlighted = False
        Me.dgdChushutsuKomoku.Location = New System.Drawing.Point(16, 72)
        Me.dgdChushutsuKomoku.Name = "dgdChushutsuKomoku"
        Me.dgdChushutsuKomoku.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdChushutsuKomoku.ShowTabs = False
        Me.dgdChushutsuKomoku.Size = New System.Drawing.Size(206, 464)
        Me.dgdChushutsuKomoku.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdChushutsuKomoku.TabIndex = 75
        '
        'shtExportKomoku
        '
        Me.shtExportKomoku.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtExportKomoku.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.shtExportKomoku.Data = CType(resources.GetObject("shtExportKomoku.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtExportKomoku.HelpKind = Framework.Data.FwkConst.SheetHelpKind.AlwaysUse
        Me.shtExportKomoku.HoldBackColor = System.Drawing.Color.Empty
        Me.shtExportKomoku.HoldForeColor = System.Drawing.Color.Empty
        Me.shtExportKomoku.Location = New System.Drawing.Point(2, 2)
        Me.shtExportKomoku.Name = "shtExportKomoku"
        Me.shtExportKomoku.Size = New System.Drawing.Size(185, 460)
        Me.shtExportKomoku.TabIndex = 0
        Me.shtExportKomoku.TabStop = False
        Me.shtExportKomoku.ToolTipDisplayPositionLowerRate = 0D
        '
        'uclExportData
        '
        Me.uclExportData.Location = New System.Drawing.Point(280, 74)
        Me.uclExportData.Name = "uclExportData"
        Me.uclExportData.Size = New System.Drawing.Size(136, 20)
        Me.uclExportData.TabIndex = 0
        Me.uclExportData.TabStop = False
        Me.uclExportData.Text = "抽出データ格納先"
        '
        'uclKessanShiwake
        '
        Me.uclKessanShiwake.Location = New System.Drawing.Point(280, 192)
        Me.uclKessanShiwake.Name = "uclKessanShiwake"
        Me.uclKessanShiwake.Size = New System.Drawing.Size(72, 20)
        Me.uclKessanShiwake.TabIndex = 76
        Me.uclKessanShiwake.TabStop = False
        Me.uclKessanShiwake.Text = "決算仕訳"
        '
        'optKessanShiwake0
        '
        Me.optKessanShiwake0.Checked = True
        Me.optKessanShiwake0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKessanShiwake0.Location = New System.Drawing.Point(360, 191)
        Me.optKessanShiwake0.Name = "optKessanShiwake0"
        Me.optKessanShiwake0.Size = New System.Drawing.Size(56, 24)
        Me.optKessanShiwake0.TabIndex = 6
        Me.optKessanShiwake0.TabStop = True
        Me.optKessanShiwake0.Text = "含む"
        '
        'optKessanShiwake1
        '
        Me.optKessanShiwake1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKessanShiwake1.Location = New System.Drawing.Point(424, 191)
        Me.optKessanShiwake1.Name = "optKessanShiwake1"
        Me.optKessanShiwake1.Size = New System.Drawing.Size(80, 24)
        Me.optKessanShiwake1.TabIndex = 7
        Me.optKessanShiwake1.Text = "含まない"
        '
        'optKessanShiwake2
        '
        Me.optKessanShiwake2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKessanShiwake2.Location = New System.Drawing.Point(512, 191)
        Me.optKessanShiwake2.Name = "optKessanShiwake2"
        Me.optKessanShiwake2.Size = New System.Drawing.Size(112, 24)
        Me.optKessanShiwake2.TabIndex = 8
        Me.optKessanShiwake2.Text = "決算仕訳のみ"
        '
        'optKikbnYokki
        '
        Me.optKikbnYokki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKikbnYokki.Location = New System.Drawing.Point(152, 8)
        Me.optKikbnYokki.Name = "optKikbnYokki"
        Me.optKikbnYokki.Size = New System.Drawing.Size(56, 24)
        Me.optKikbnYokki.TabIndex = 78
        Me.optKikbnYokki.Text = "翌期"
        '
        'optKiKbnToki
        '
        Me.optKiKbnToki.Checked = True
        Me.optKiKbnToki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKiKbnToki.Location = New System.Drawing.Point(88, 8)
        Me.optKiKbnToki.Name = "optKiKbnToki"
        Me.optKiKbnToki.Size = New System.Drawing.Size(56, 24)
        Me.optKiKbnToki.TabIndex = 77
        Me.optKiKbnToki.TabStop = True
        Me.optKiKbnToki.Text = "当期"
        '
        'uclKiKbn
        '
        Me.uclKiKbn.Location = New System.Drawing.Point(8, 8)
        Me.uclKiKbn.Name = "uclKiKbn"
        Me.uclKiKbn.Size = New System.Drawing.Size(72, 24)
        Me.uclKiKbn.TabIndex = 79
        Me.uclKiKbn.TabStop = False
        Me.uclKiKbn.Text = "出力区分"
        '
        'pnlKiKbn
        '
        Me.pnlKiKbn.Controls.Add(Me.optKikbnYokki)
        Me.pnlKiKbn.Controls.Add(Me.optKiKbnToki)
        Me.pnlKiKbn.Controls.Add(Me.uclKiKbn)
        Me.pnlKiKbn.Location = New System.Drawing.Point(272, 105)
        Me.pnlKiKbn.Name = "pnlKiKbn"
        Me.pnlKiKbn.Size = New System.Drawing.Size(248, 33)
        Me.pnlKiKbn.TabIndex = 3
        '
        'eprPathError
        '
        Me.eprPathError.ContainerControl = Me
        '
        'frmZaiSpShiwakeDataChushutsu
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.optKessanShiwake2)
        Me.Controls.Add(Me.optKessanShiwake1)
        Me.Controls.Add(Me.optKessanShiwake0)
        Me.Controls.Add(Me.uclKessanShiwake)
        Me.Controls.Add(Me.dgdChushutsuKomoku)
        Me.Controls.Add(Me.uclDenpyoSearch)
        Me.Controls.Add(Me.lblToMonth)
        Me.Controls.Add(Me.uclToMonth)
        Me.Controls.Add(Me.lblFromTo)
        Me.Controls.Add(Me.lblFromMonth)
        Me.Controls.Add(Me.uclFromMonth)
        Me.Controls.Add(Me.uclExportTsuki)
        Me.Controls.Add(Me.btnSansho)
        Me.Controls.Add(Me.txtExportData)
        Me.Controls.Add(Me.cboExportPattern)
        Me.Controls.Add(Me.uclExportPattern)
        Me.Controls.Add(Me.uclExportData)
        Me.Controls.Add(Me.pnlKiKbn)
        Me.Name = "frmZaiSpShiwakeDataChushutsu"
        Me.Text = "仕訳データ抽出処理"
        Me.UseConfirmArea = False
        Me.Controls.SetChildIndex(Me.pnlKiKbn, 0)
        Me.Controls.SetChildIndex(Me.uclExportData, 0)
        Me.Controls.SetChildIndex(Me.uclExportPattern, 0)
        Me.Controls.SetChildIndex(Me.cboExportPattern, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.txtExportData, 0)
        Me.Controls.SetChildIndex(Me.btnSansho, 0)
        Me.Controls.SetChildIndex(Me.uclExportTsuki, 0)
        Me.Controls.SetChildIndex(Me.uclFromMonth, 0)
        Me.Controls.SetChildIndex(Me.lblFromMonth, 0)
        Me.Controls.SetChildIndex(Me.lblFromTo, 0)
        Me.Controls.SetChildIndex(Me.uclToMonth, 0)
        Me.Controls.SetChildIndex(Me.lblToMonth, 0)
        Me.Controls.SetChildIndex(Me.uclDenpyoSearch, 0)
        Me.Controls.SetChildIndex(Me.dgdChushutsuKomoku, 0)
        Me.Controls.SetChildIndex(Me.uclKessanShiwake, 0)
        Me.Controls.SetChildIndex(Me.optKessanShiwake0, 0)
        Me.Controls.SetChildIndex(Me.optKessanShiwake1, 0)
        Me.Controls.SetChildIndex(Me.optKessanShiwake2, 0)
        CType(Me.cboExportPattern, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExportData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdChushutsuKomoku.ResumeLayout(False)
        CType(Me.shtExportKomoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKiKbn.ResumeLayout(False)
        CType(Me.eprPathError, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
