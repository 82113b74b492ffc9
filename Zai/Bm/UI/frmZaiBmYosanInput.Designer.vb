<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiBmYosanInput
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
    Friend WithEvents cboKiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Friend WithEvents pnlCursorIdoSettei As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents uclKiKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclCursorIdoSettei As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclBumonCodelabel As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclAtamaDashiKamokulabel As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblBumonName As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclBumonCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents optCursorIdoSettei1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optCursorIdoSettei0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclAtamaDashiKamoku As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents shtBumonYosan As Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim shtBumonYosan_ToolTipInfo As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiBmYosanInput))
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.dgdBumonYosan = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtBumonYosan = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx()
        Me.lblBumonName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.cboKiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.pnlCursorIdoSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optCursorIdoSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optCursorIdoSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclBumonCodelabel = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclKiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclAtamaDashiKamokulabel = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclCursorIdoSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclBumonCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor()
        Me.uclAtamaDashiKamoku = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor()
        Me.dgdBumonYosan.SuspendLayout()
        CType(Me.shtBumonYosan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboKiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCursorIdoSettei.SuspendLayout()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.F11KeyText = "科目ｺｰﾄﾞへ"
        Me.uclBaseFunction.F7KeyText = "実績引用"
        Me.uclBaseFunction.F9KeyText = "出力指示"
        Me.uclBaseFunction.SF2KeyText = "案内前進"
        Me.uclBaseFunction.SF3KeyText = "案内後退"
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後退"
        Me.uclBaseFunction.SF9KeyText = "一括ｸﾘｱ"
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.MoveShiftEnter = False
        Me.btnBaseAffirmation.TabIndex = 7
        '
        'dgdBumonYosan
        '
        Me.dgdBumonYosan.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgdBumonYosan.Controls.Add(Me.shtBumonYosan)
        Me.dgdBumonYosan.KeepHighlighted = False
        Me.dgdBumonYosan.Location = New System.Drawing.Point(16, 148)
        Me.dgdBumonYosan.Name = "dgdBumonYosan"
        Me.dgdBumonYosan.ShowTabs = False
        Me.dgdBumonYosan.Size = New System.Drawing.Size(980, 401)
        Me.dgdBumonYosan.TabFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdBumonYosan.TabIndex = 6
        '
        'shtBumonYosan
        '
        Me.shtBumonYosan.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtBumonYosan.CustomToolTipInfo = shtBumonYosan_ToolTipInfo
        Me.shtBumonYosan.Data = CType(resources.GetObject("shtBumonYosan.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtBumonYosan.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.SheetHelpKind.Standard
        Me.shtBumonYosan.HoldBackColor = System.Drawing.Color.Empty
        Me.shtBumonYosan.HoldForeColor = System.Drawing.Color.Empty
        Me.shtBumonYosan.Location = New System.Drawing.Point(2, 2)
        Me.shtBumonYosan.Name = "shtBumonYosan"
        Me.shtBumonYosan.Size = New System.Drawing.Size(959, 380)
        Me.shtBumonYosan.TabIndex = 6
        Me.shtBumonYosan.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblBumonName
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblBumonName.Appearance = Appearance2
        Me.lblBumonName.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBumonName.Location = New System.Drawing.Point(156, 48)
        Me.lblBumonName.Name = "lblBumonName"
        Me.lblBumonName.Size = New System.Drawing.Size(240, 20)
        Me.lblBumonName.TabIndex = 36
        '
        'cboKiKbn
        '
        Me.cboKiKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.ThreeDimension
        Me.cboKiKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboKiKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboKiKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "当期", Nothing, Nothing, System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "翌期", Nothing, Nothing, System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboKiKbn.Location = New System.Drawing.Point(108, 84)
        Me.cboKiKbn.MenuCenterEnabled = True
        Me.cboKiKbn.MenuLeftEnabled = True
        Me.cboKiKbn.MenuRightEnabled = True
        Me.cboKiKbn.Name = "cboKiKbn"
        Me.cboKiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveNextControl, GrapeCity.Win.Input.KeyActions.MovePreviousControl})
        Me.cboKiKbn.Size = New System.Drawing.Size(68, 20)
        Me.cboKiKbn.TabIndex = 1
        Me.cboKiKbn.Value = ""
        '
        'pnlCursorIdoSettei
        '
        Me.pnlCursorIdoSettei.Controls.Add(Me.optCursorIdoSettei1)
        Me.pnlCursorIdoSettei.Controls.Add(Me.optCursorIdoSettei0)
        Me.pnlCursorIdoSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlCursorIdoSettei.Location = New System.Drawing.Point(832, 116)
        Me.pnlCursorIdoSettei.Name = "pnlCursorIdoSettei"
        Me.pnlCursorIdoSettei.Size = New System.Drawing.Size(168, 28)
        Me.pnlCursorIdoSettei.TabIndex = 3
        Me.pnlCursorIdoSettei.TabStop = True
        '
        'optCursorIdoSettei1
        '
        Me.optCursorIdoSettei1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optCursorIdoSettei1.Location = New System.Drawing.Point(88, 4)
        Me.optCursorIdoSettei1.Name = "optCursorIdoSettei1"
        Me.optCursorIdoSettei1.Size = New System.Drawing.Size(76, 20)
        Me.optCursorIdoSettei1.TabIndex = 5
        Me.optCursorIdoSettei1.Text = "縦移動"
        '
        'optCursorIdoSettei0
        '
        Me.optCursorIdoSettei0.Checked = True
        Me.optCursorIdoSettei0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optCursorIdoSettei0.Location = New System.Drawing.Point(4, 4)
        Me.optCursorIdoSettei0.Name = "optCursorIdoSettei0"
        Me.optCursorIdoSettei0.Size = New System.Drawing.Size(76, 20)
        Me.optCursorIdoSettei0.TabIndex = 4
        Me.optCursorIdoSettei0.TabStop = True
        Me.optCursorIdoSettei0.Text = "横移動"
        '
        'uclBumonCodelabel
        '
        Me.uclBumonCodelabel.Location = New System.Drawing.Point(16, 48)
        Me.uclBumonCodelabel.Name = "uclBumonCodelabel"
        Me.uclBumonCodelabel.Size = New System.Drawing.Size(84, 20)
        Me.uclBumonCodelabel.TabIndex = 61
        Me.uclBumonCodelabel.TabStop = False
        Me.uclBumonCodelabel.Text = "部門コード"
        '
        'uclKiKbn
        '
        Me.uclKiKbn.Location = New System.Drawing.Point(16, 84)
        Me.uclKiKbn.Name = "uclKiKbn"
        Me.uclKiKbn.Size = New System.Drawing.Size(84, 20)
        Me.uclKiKbn.TabIndex = 62
        Me.uclKiKbn.TabStop = False
        Me.uclKiKbn.Text = "入力区分"
        '
        'uclAtamaDashiKamokulabel
        '
        Me.uclAtamaDashiKamokulabel.Location = New System.Drawing.Point(16, 120)
        Me.uclAtamaDashiKamokulabel.Name = "uclAtamaDashiKamokulabel"
        Me.uclAtamaDashiKamokulabel.Size = New System.Drawing.Size(84, 20)
        Me.uclAtamaDashiKamokulabel.TabIndex = 63
        Me.uclAtamaDashiKamokulabel.TabStop = False
        Me.uclAtamaDashiKamokulabel.Text = "科目コード"
        '
        'uclCursorIdoSettei
        '
        Me.uclCursorIdoSettei.Location = New System.Drawing.Point(680, 120)
        Me.uclCursorIdoSettei.Name = "uclCursorIdoSettei"
        Me.uclCursorIdoSettei.Size = New System.Drawing.Size(144, 20)
        Me.uclCursorIdoSettei.TabIndex = 64
        Me.uclCursorIdoSettei.TabStop = False
        Me.uclCursorIdoSettei.Text = "カーソル移動設定"
        '
        'uclBumonCode
        '
        Me.uclBumonCode.BumonLevel = 0
        Me.uclBumonCode.GuideData = Nothing
        Me.uclBumonCode.IsKyotsuhiBumon = False
        Me.uclBumonCode.IsNinniShukeisaki = False
        Me.uclBumonCode.Location = New System.Drawing.Point(108, 48)
        Me.uclBumonCode.Modified = False
        Me.uclBumonCode.Name = "uclBumonCode"
        Me.uclBumonCode.Size = New System.Drawing.Size(40, 20)
        Me.uclBumonCode.TabIndex = 0
        '
        'uclAtamaDashiKamoku
        '
        Me.uclAtamaDashiKamoku.GuideData = Nothing
        Me.uclAtamaDashiKamoku.IsUseBumonOnlyFlg = True
        Me.uclAtamaDashiKamoku.Location = New System.Drawing.Point(108, 120)
        Me.uclAtamaDashiKamoku.Modified = False
        Me.uclAtamaDashiKamoku.Name = "uclAtamaDashiKamoku"
        Me.uclAtamaDashiKamoku.Size = New System.Drawing.Size(40, 20)
        Me.uclAtamaDashiKamoku.TabIndex = 2
        '
        'frmZaiBmYosanInput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.uclAtamaDashiKamoku)
        Me.Controls.Add(Me.uclBumonCode)
        Me.Controls.Add(Me.uclCursorIdoSettei)
        Me.Controls.Add(Me.uclAtamaDashiKamokulabel)
        Me.Controls.Add(Me.uclKiKbn)
        Me.Controls.Add(Me.uclBumonCodelabel)
        Me.Controls.Add(Me.pnlCursorIdoSettei)
        Me.Controls.Add(Me.cboKiKbn)
        Me.Controls.Add(Me.lblBumonName)
        Me.Controls.Add(Me.dgdBumonYosan)
        Me.Name = "frmZaiBmYosanInput"
        Me.Text = "部門別予算登録・訂正"
        Me.UseExclusion = True
        Me.UsePastNoEdit = True
        Me.Controls.SetChildIndex(Me.dgdBumonYosan, 0)
        Me.Controls.SetChildIndex(Me.lblBumonName, 0)
        Me.Controls.SetChildIndex(Me.cboKiKbn, 0)
        Me.Controls.SetChildIndex(Me.pnlCursorIdoSettei, 0)
        Me.Controls.SetChildIndex(Me.uclBumonCodelabel, 0)
        Me.Controls.SetChildIndex(Me.uclKiKbn, 0)
        Me.Controls.SetChildIndex(Me.uclAtamaDashiKamokulabel, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.uclCursorIdoSettei, 0)
        Me.Controls.SetChildIndex(Me.uclBumonCode, 0)
        Me.Controls.SetChildIndex(Me.uclAtamaDashiKamoku, 0)
        Me.dgdBumonYosan.ResumeLayout(False)
        CType(Me.shtBumonYosan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboKiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCursorIdoSettei.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
