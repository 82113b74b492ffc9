Partial Class frmZaiSpChushutsuKomokuSettei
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

    Private WithEvents lblSentakuKomoku As Framework.UI.JalnorexLabel
    Private WithEvents btnTsuika As Framework.UI.JalnorexButton
    Private WithEvents btnAllClear As Framework.UI.JalnorexButton
    Private WithEvents btnDelete As Framework.UI.JalnorexButton
    Private WithEvents btnTop As Framework.UI.JalnorexButton
    Private WithEvents btnBottom As Framework.UI.JalnorexButton

    Private WithEvents picSentakuKomoku As Framework.UI.JalnorexPictureBox
    Private WithEvents dgdSelectKomoku As GrapeCity.Win.ElTabelle.WorkBook
    Private WithEvents shtSelectKomoku As Framework.UI.JalnorexSheetEx
    Private WithEvents dgdChushuKomoku As GrapeCity.Win.ElTabelle.WorkBook
    Private WithEvents lblExportKomoku As Framework.UI.JalnorexLabel
    Private WithEvents shtExportKomoku As Framework.UI.JalnorexSheetEx
    Private WithEvents uclExportPatternName As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents txtExportPatternName As Framework.UI.JalnorexTextEditor

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiSpChushutsuKomokuSettei))
        Dim SheetToolTipDataCollection1 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection()
        Dim SheetToolTipDataCollection2 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection()
        Me.uclExportPatternName = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.txtExportPatternName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.lblSentakuKomoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblExportKomoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.btnTsuika = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.btnAllClear = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.btnDelete = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.btnTop = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.btnBottom = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.picSentakuKomoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox()
        Me.dgdSelectKomoku = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtSelectKomoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx()
        Me.dgdChushuKomoku = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtExportKomoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx()
        CType(Me.txtExportPatternName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdSelectKomoku.SuspendLayout()
        CType(Me.shtSelectKomoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdChushuKomoku.SuspendLayout()
        CType(Me.shtExportKomoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.F2KeyText = "上移動"
        Me.uclBaseFunction.F3KeyText = "下移動"
        Me.uclBaseFunction.SF12KeyText = ""
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後退"
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.TabIndex = 8
        '
        'uclExportPatternName
        '
        Me.uclExportPatternName.Location = New System.Drawing.Point(16, 48)
        Me.uclExportPatternName.Name = "uclExportPatternName"
        Me.uclExportPatternName.Size = New System.Drawing.Size(140, 20)
        Me.uclExportPatternName.TabIndex = 61
        Me.uclExportPatternName.TabStop = False
        Me.uclExportPatternName.Text = "抽出パターン名称"
        '
        'txtExportPatternName
        '
        Me.txtExportPatternName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtExportPatternName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtExportPatternName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtExportPatternName.Location = New System.Drawing.Point(160, 48)
        Me.txtExportPatternName.MaxLength = 20
        Me.txtExportPatternName.Name = "txtExportPatternName"
        Me.txtExportPatternName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtExportPatternName.Size = New System.Drawing.Size(168, 20)
        Me.txtExportPatternName.TabIndex = 0
        Me.txtExportPatternName.Text = "あいうえおかきくけこ"
        Me.txtExportPatternName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtExportPatternName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblSentakuKomoku
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblSentakuKomoku.Appearance = Appearance1
        Me.lblSentakuKomoku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSentakuKomoku.Location = New System.Drawing.Point(16, 80)
        Me.lblSentakuKomoku.Name = "lblSentakuKomoku"
        Me.lblSentakuKomoku.Size = New System.Drawing.Size(136, 16)
        Me.lblSentakuKomoku.TabIndex = 63
        Me.lblSentakuKomoku.Text = "≪選択項目≫"
        '
        'lblExportKomoku
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblExportKomoku.Appearance = Appearance2
        Me.lblExportKomoku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblExportKomoku.Location = New System.Drawing.Point(352, 80)
        Me.lblExportKomoku.Name = "lblExportKomoku"
        Me.lblExportKomoku.Size = New System.Drawing.Size(100, 16)
        Me.lblExportKomoku.TabIndex = 65
        Me.lblExportKomoku.Text = "≪抽出項目≫"
        '
        'btnTsuika
        '
        Me.btnTsuika.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnTsuika.ExecuteEnterClick = False
        Me.btnTsuika.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnTsuika.Location = New System.Drawing.Point(232, 240)
        Me.btnTsuika.MoveShiftEnter = True
        Me.btnTsuika.Name = "btnTsuika"
        Me.btnTsuika.Size = New System.Drawing.Size(88, 32)
        Me.btnTsuika.TabIndex = 2
        Me.btnTsuika.Text = "追加"
        Me.btnTsuika.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnAllClear
        '
        Me.btnAllClear.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnAllClear.ExecuteEnterClick = False
        Me.btnAllClear.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnAllClear.Location = New System.Drawing.Point(368, 440)
        Me.btnAllClear.MoveShiftEnter = True
        Me.btnAllClear.Name = "btnAllClear"
        Me.btnAllClear.Size = New System.Drawing.Size(88, 32)
        Me.btnAllClear.TabIndex = 4
        Me.btnAllClear.Text = "全クリア"
        Me.btnAllClear.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnDelete
        '
        Me.btnDelete.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnDelete.ExecuteEnterClick = False
        Me.btnDelete.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDelete.Location = New System.Drawing.Point(472, 440)
        Me.btnDelete.MoveShiftEnter = True
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(88, 32)
        Me.btnDelete.TabIndex = 5
        Me.btnDelete.Text = "削除"
        Me.btnDelete.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnTop
        '
        Me.btnTop.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnTop.ExecuteEnterClick = False
        Me.btnTop.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnTop.Location = New System.Drawing.Point(568, 216)
        Me.btnTop.MoveShiftEnter = True
        Me.btnTop.Name = "btnTop"
        Me.btnTop.Size = New System.Drawing.Size(88, 32)
        Me.btnTop.TabIndex = 6
        Me.btnTop.TabStop = False
        Me.btnTop.Text = "↑"
        Me.btnTop.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnBottom
        '
        Me.btnBottom.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnBottom.ExecuteEnterClick = False
        Me.btnBottom.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnBottom.Location = New System.Drawing.Point(568, 256)
        Me.btnBottom.Name = "btnBottom"
        Me.btnBottom.Size = New System.Drawing.Size(88, 32)
        Me.btnBottom.TabIndex = 7
        Me.btnBottom.TabStop = False
        Me.btnBottom.Text = "↓"
        Me.btnBottom.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'picSentakuKomoku
        '
        Me.picSentakuKomoku.BorderShadowColor = System.Drawing.Color.Empty
        Me.picSentakuKomoku.Image = resources.GetObject("picSentakuKomoku.Image")
        Me.picSentakuKomoku.Location = New System.Drawing.Point(16, 96)
        Me.picSentakuKomoku.MaintainAspectRatio = False
        Me.picSentakuKomoku.Name = "picSentakuKomoku"
        Me.picSentakuKomoku.ScaleImage = Infragistics.Win.ScaleImage.OnlyWhenNeeded
        Me.picSentakuKomoku.Size = New System.Drawing.Size(320, 321)
        Me.picSentakuKomoku.TabIndex = 1
        '
        'dgdSelectKomoku
        '
        Me.dgdSelectKomoku.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdSelectKomoku.Controls.Add(Me.shtSelectKomoku)
        Me.dgdSelectKomoku.Location = New System.Drawing.Point(16, 96)
        Me.dgdSelectKomoku.Name = "dgdSelectKomoku"
        Me.dgdSelectKomoku.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdSelectKomoku.ShowTabs = False
        Me.dgdSelectKomoku.Size = New System.Drawing.Size(206, 324)
        Me.dgdSelectKomoku.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdSelectKomoku.TabIndex = 1
        '
        'shtSelectKomoku
        '
        Me.shtSelectKomoku.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtSelectKomoku.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.shtSelectKomoku.Data = CType(resources.GetObject("shtSelectKomoku.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtSelectKomoku.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.SheetHelpKind.ToolTip
        Me.shtSelectKomoku.HoldBackColor = System.Drawing.Color.Empty
        Me.shtSelectKomoku.HoldForeColor = System.Drawing.Color.Empty
        Me.shtSelectKomoku.Location = New System.Drawing.Point(2, 2)
        Me.shtSelectKomoku.Name = "shtSelectKomoku"
        Me.shtSelectKomoku.Size = New System.Drawing.Size(185, 320)
        Me.shtSelectKomoku.TabIndex = 1
        Me.shtSelectKomoku.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'dgdChushuKomoku
        '
        Me.dgdChushuKomoku.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdChushuKomoku.Controls.Add(Me.shtExportKomoku)
        Me.dgdChushuKomoku.Location = New System.Drawing.Point(352, 96)
        Me.dgdChushuKomoku.Name = "dgdChushuKomoku"
        Me.dgdChushuKomoku.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdChushuKomoku.ShowTabs = False
        Me.dgdChushuKomoku.Size = New System.Drawing.Size(206, 324)
        Me.dgdChushuKomoku.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdChushuKomoku.TabIndex = 3
        '
        'shtExportKomoku
        '
        Me.shtExportKomoku.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtExportKomoku.CustomToolTipInfo = SheetToolTipDataCollection2
        Me.shtExportKomoku.Data = CType(resources.GetObject("shtExportKomoku.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtExportKomoku.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.SheetHelpKind.ToolTip
        Me.shtExportKomoku.HoldBackColor = System.Drawing.Color.Empty
        Me.shtExportKomoku.HoldForeColor = System.Drawing.Color.Empty
        Me.shtExportKomoku.Location = New System.Drawing.Point(2, 2)
        Me.shtExportKomoku.Name = "shtExportKomoku"
        Me.shtExportKomoku.Size = New System.Drawing.Size(185, 320)
        Me.shtExportKomoku.TabIndex = 3
        Me.shtExportKomoku.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'frmZaiSpChushutsuKomokuSettei
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.dgdChushuKomoku)
        Me.Controls.Add(Me.dgdSelectKomoku)
        Me.Controls.Add(Me.btnBottom)
        Me.Controls.Add(Me.btnTop)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnAllClear)
        Me.Controls.Add(Me.btnTsuika)
        Me.Controls.Add(Me.lblExportKomoku)
        Me.Controls.Add(Me.lblSentakuKomoku)
        Me.Controls.Add(Me.txtExportPatternName)
        Me.Controls.Add(Me.uclExportPatternName)
        Me.Controls.Add(Me.picSentakuKomoku)
        Me.Name = "frmZaiSpChushutsuKomokuSettei"
        Me.Text = "抽出項目設定"
        Me.Controls.SetChildIndex(Me.picSentakuKomoku, 0)
        Me.Controls.SetChildIndex(Me.uclExportPatternName, 0)
        Me.Controls.SetChildIndex(Me.txtExportPatternName, 0)
        Me.Controls.SetChildIndex(Me.lblSentakuKomoku, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblExportKomoku, 0)
        Me.Controls.SetChildIndex(Me.btnTsuika, 0)
        Me.Controls.SetChildIndex(Me.btnAllClear, 0)
        Me.Controls.SetChildIndex(Me.btnDelete, 0)
        Me.Controls.SetChildIndex(Me.btnTop, 0)
        Me.Controls.SetChildIndex(Me.btnBottom, 0)
        Me.Controls.SetChildIndex(Me.dgdSelectKomoku, 0)
        Me.Controls.SetChildIndex(Me.dgdChushuKomoku, 0)
        CType(Me.txtExportPatternName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdSelectKomoku.ResumeLayout(False)
        CType(Me.shtSelectKomoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdChushuKomoku.ResumeLayout(False)
        CType(Me.shtExportKomoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
