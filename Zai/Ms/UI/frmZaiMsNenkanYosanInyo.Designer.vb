Partial Class frmZaiMsNenkanYosanInyo
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Friend WithEvents dgdYosan As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents shtYosan As Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
    Friend WithEvents gpbYosanSettei As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents cboKijyunchi As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Friend WithEvents lblKijyunchiMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents optKingakuTanni0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKingakuTanni1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents btnSettei As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents lblKijyunchiMonth2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKijyunchiMonth3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKijyunchiMonth4 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents pnlKingakuTanni As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents uclKingakuTanni As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclKijyunchi As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclAtamaDashiKamokulabel As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclAtamaDashiKamoku As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents txtKijyunchiMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim SheetToolTipDataCollection2 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiMsNenkanYosanInyo))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.dgdYosan = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtYosan = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx()
        Me.gpbYosanSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.txtKijyunchiMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.uclKingakuTanni = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclKijyunchi = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlKingakuTanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optKingakuTanni1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKingakuTanni0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.cboKijyunchi = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.lblKijyunchiMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.btnSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.lblKijyunchiMonth2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKijyunchiMonth3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKijyunchiMonth4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclAtamaDashiKamokulabel = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclAtamaDashiKamoku = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor()
        Me.dgdYosan.SuspendLayout()
        CType(Me.shtYosan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbYosanSettei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbYosanSettei.SuspendLayout()
        CType(Me.txtKijyunchiMonth, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.uclBaseFunction.F2Enabled = False
        Me.uclBaseFunction.F3Enabled = False
        Me.uclBaseFunction.F5Enabled = False
        Me.uclBaseFunction.F6Enabled = False
        Me.uclBaseFunction.F7Enabled = False
        Me.uclBaseFunction.F8Enabled = False
        Me.uclBaseFunction.F9Enabled = False
        Me.uclBaseFunction.SF10Enabled = False
        Me.uclBaseFunction.SF11Enabled = False
        Me.uclBaseFunction.SF12Enabled = False
        Me.uclBaseFunction.SF12KeyText = ""
        Me.uclBaseFunction.SF1Enabled = False
        Me.uclBaseFunction.SF2Enabled = False
        Me.uclBaseFunction.SF3Enabled = False
        Me.uclBaseFunction.SF5Enabled = False
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後退"
        Me.uclBaseFunction.SF8Enabled = False
        Me.uclBaseFunction.SF9Enabled = False
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.TabStop = False
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.UseConfirmArea = False
        '
        'dgdYosan
        '
        Me.dgdYosan.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgdYosan.Controls.Add(Me.shtYosan)
        Me.dgdYosan.KeepHighlighted = False
        Me.dgdYosan.Location = New System.Drawing.Point(16, 188)
        Me.dgdYosan.Name = "dgdYosan"
        Me.dgdYosan.ShowTabs = False
        Me.dgdYosan.Size = New System.Drawing.Size(906, 361)
        Me.dgdYosan.TabFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdYosan.TabIndex = 2
        '
        'shtYosan
        '
        Me.shtYosan.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtYosan.CustomToolTipInfo = SheetToolTipDataCollection2
        Me.shtYosan.Data = CType(resources.GetObject("shtYosan.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtYosan.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.SheetHelpKind.None
        Me.shtYosan.HoldBackColor = System.Drawing.Color.Empty
        Me.shtYosan.HoldForeColor = System.Drawing.Color.Empty
        Me.shtYosan.Location = New System.Drawing.Point(2, 2)
        Me.shtYosan.Name = "shtYosan"
        Me.shtYosan.Size = New System.Drawing.Size(885, 340)
        Me.shtYosan.TabIndex = 2
        Me.shtYosan.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'gpbYosanSettei
        '
        Me.gpbYosanSettei.Controls.Add(Me.txtKijyunchiMonth)
        Me.gpbYosanSettei.Controls.Add(Me.uclKingakuTanni)
        Me.gpbYosanSettei.Controls.Add(Me.uclKijyunchi)
        Me.gpbYosanSettei.Controls.Add(Me.pnlKingakuTanni)
        Me.gpbYosanSettei.Controls.Add(Me.cboKijyunchi)
        Me.gpbYosanSettei.Controls.Add(Me.lblKijyunchiMonth)
        Me.gpbYosanSettei.Controls.Add(Me.btnSettei)
        Me.gpbYosanSettei.Controls.Add(Me.lblKijyunchiMonth2)
        Me.gpbYosanSettei.Controls.Add(Me.lblKijyunchiMonth3)
        Me.gpbYosanSettei.Controls.Add(Me.lblKijyunchiMonth4)
        Me.gpbYosanSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbYosanSettei.HeaderAppearance = Appearance1
        Me.gpbYosanSettei.Location = New System.Drawing.Point(16, 48)
        Me.gpbYosanSettei.Name = "gpbYosanSettei"
        Me.gpbYosanSettei.Size = New System.Drawing.Size(602, 92)
        Me.gpbYosanSettei.TabIndex = 0
        Me.gpbYosanSettei.Text = "予算設定"
        '
        'txtKijyunchiMonth
        '
        Me.txtKijyunchiMonth.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKijyunchiMonth.ClearAction = GrapeCity.Win.Input.ClearAction.NullAndDeactivateDefault
        Me.txtKijyunchiMonth.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtKijyunchiMonth.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtKijyunchiMonth.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKijyunchiMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKijyunchiMonth.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtKijyunchiMonth.Location = New System.Drawing.Point(304, 23)
        Me.txtKijyunchiMonth.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtKijyunchiMonth.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtKijyunchiMonth.Name = "txtKijyunchiMonth"
        Me.txtKijyunchiMonth.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKijyunchiMonth.Size = New System.Drawing.Size(24, 20)
        Me.txtKijyunchiMonth.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKijyunchiMonth.TabIndex = 1
        Me.txtKijyunchiMonth.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKijyunchiMonth.Value = Nothing
        '
        'uclKingakuTanni
        '
        Me.uclKingakuTanni.Location = New System.Drawing.Point(15, 60)
        Me.uclKingakuTanni.Name = "uclKingakuTanni"
        Me.uclKingakuTanni.Size = New System.Drawing.Size(153, 20)
        Me.uclKingakuTanni.TabIndex = 64
        Me.uclKingakuTanni.TabStop = False
        Me.uclKingakuTanni.Text = "千円未満切り捨て"
        '
        'uclKijyunchi
        '
        Me.uclKijyunchi.Location = New System.Drawing.Point(15, 23)
        Me.uclKijyunchi.Name = "uclKijyunchi"
        Me.uclKijyunchi.Size = New System.Drawing.Size(83, 20)
        Me.uclKijyunchi.TabIndex = 63
        Me.uclKijyunchi.TabStop = False
        Me.uclKijyunchi.Text = "基準値"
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
        Me.optKingakuTanni1.TabIndex = 1
        Me.optKingakuTanni1.Text = "しない"
        '
        'optKingakuTanni0
        '
        Me.optKingakuTanni0.Checked = True
        Me.optKingakuTanni0.Location = New System.Drawing.Point(8, 4)
        Me.optKingakuTanni0.Name = "optKingakuTanni0"
        Me.optKingakuTanni0.Size = New System.Drawing.Size(48, 20)
        Me.optKingakuTanni0.TabIndex = 0
        Me.optKingakuTanni0.TabStop = True
        Me.optKingakuTanni0.Text = "する"
        '
        'cboKijyunchi
        '
        Me.cboKijyunchi.ControlEffect = GrapeCity.Win.Input.ControlEffect.Highlight
        Me.cboKijyunchi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKijyunchi.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboKijyunchi.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboKijyunchi.Location = New System.Drawing.Point(104, 23)
        Me.cboKijyunchi.MenuCenterEnabled = True
        Me.cboKijyunchi.MenuLeftEnabled = True
        Me.cboKijyunchi.MenuRightEnabled = True
        Me.cboKijyunchi.Name = "cboKijyunchi"
        Me.cboKijyunchi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.cboKijyunchi.Size = New System.Drawing.Size(172, 20)
        Me.cboKijyunchi.TabIndex = 0
        Me.cboKijyunchi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboKijyunchi.Value = ""
        '
        'lblKijyunchiMonth
        '
        Appearance2.ForeColor = System.Drawing.Color.Black
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKijyunchiMonth.Appearance = Appearance2
        Me.lblKijyunchiMonth.Location = New System.Drawing.Point(332, 23)
        Me.lblKijyunchiMonth.Name = "lblKijyunchiMonth"
        Me.lblKijyunchiMonth.Size = New System.Drawing.Size(107, 20)
        Me.lblKijyunchiMonth.TabIndex = 17
        Me.lblKijyunchiMonth.Text = "月まで当期実績"
        '
        'btnSettei
        '
        Me.btnSettei.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnSettei.Location = New System.Drawing.Point(504, 56)
        Me.btnSettei.Name = "btnSettei"
        Me.btnSettei.Size = New System.Drawing.Size(75, 28)
        Me.btnSettei.TabIndex = 3
        Me.btnSettei.Text = "設定"
        Me.btnSettei.UseHotTracking = Infragistics.Win.DefaultableBoolean.True
        '
        'lblKijyunchiMonth2
        '
        Appearance3.ForeColor = System.Drawing.Color.Black
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblKijyunchiMonth2.Appearance = Appearance3
        Me.lblKijyunchiMonth2.Location = New System.Drawing.Point(440, 23)
        Me.lblKijyunchiMonth2.Name = "lblKijyunchiMonth2"
        Me.lblKijyunchiMonth2.Size = New System.Drawing.Size(10, 20)
        Me.lblKijyunchiMonth2.TabIndex = 40
        Me.lblKijyunchiMonth2.Text = "("
        '
        'lblKijyunchiMonth3
        '
        Appearance4.ForeColor = System.Drawing.Color.Black
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblKijyunchiMonth3.Appearance = Appearance4
        Me.lblKijyunchiMonth3.Location = New System.Drawing.Point(452, 23)
        Me.lblKijyunchiMonth3.Name = "lblKijyunchiMonth3"
        Me.lblKijyunchiMonth3.Size = New System.Drawing.Size(21, 20)
        Me.lblKijyunchiMonth3.TabIndex = 40
        '
        'lblKijyunchiMonth4
        '
        Appearance5.ForeColor = System.Drawing.Color.Black
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblKijyunchiMonth4.Appearance = Appearance5
        Me.lblKijyunchiMonth4.Location = New System.Drawing.Point(476, 23)
        Me.lblKijyunchiMonth4.Name = "lblKijyunchiMonth4"
        Me.lblKijyunchiMonth4.Size = New System.Drawing.Size(111, 20)
        Me.lblKijyunchiMonth4.TabIndex = 40
        Me.lblKijyunchiMonth4.Text = "月から当期予算)"
        '
        'uclAtamaDashiKamokulabel
        '
        Me.uclAtamaDashiKamokulabel.Location = New System.Drawing.Point(16, 156)
        Me.uclAtamaDashiKamokulabel.Name = "uclAtamaDashiKamokulabel"
        Me.uclAtamaDashiKamokulabel.Size = New System.Drawing.Size(84, 20)
        Me.uclAtamaDashiKamokulabel.TabIndex = 65
        Me.uclAtamaDashiKamokulabel.TabStop = False
        Me.uclAtamaDashiKamokulabel.Text = "科目コード"
        '
        'uclAtamaDashiKamoku
        '
        Me.uclAtamaDashiKamoku.GuideData = Nothing
        Me.uclAtamaDashiKamoku.IsPLKamokuOnlyFlg = True
        Me.uclAtamaDashiKamoku.Location = New System.Drawing.Point(108, 156)
        Me.uclAtamaDashiKamoku.Modified = False
        Me.uclAtamaDashiKamoku.Name = "uclAtamaDashiKamoku"
        Me.uclAtamaDashiKamoku.Size = New System.Drawing.Size(40, 20)
        Me.uclAtamaDashiKamoku.TabIndex = 1
        '
        'frmZaiMsNenkanYosanInyo
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.uclAtamaDashiKamoku)
        Me.Controls.Add(Me.uclAtamaDashiKamokulabel)
        Me.Controls.Add(Me.gpbYosanSettei)
        Me.Controls.Add(Me.dgdYosan)
        Me.Name = "frmZaiMsNenkanYosanInyo"
        Me.Text = "予算実績引用"
        Me.UseConfirmArea = False
        Me.Controls.SetChildIndex(Me.dgdYosan, 0)
        Me.Controls.SetChildIndex(Me.gpbYosanSettei, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.uclAtamaDashiKamokulabel, 0)
        Me.Controls.SetChildIndex(Me.uclAtamaDashiKamoku, 0)
        Me.dgdYosan.ResumeLayout(False)
        CType(Me.shtYosan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbYosanSettei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbYosanSettei.ResumeLayout(False)
        CType(Me.txtKijyunchiMonth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKingakuTanni.ResumeLayout(False)
        CType(Me.cboKijyunchi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
