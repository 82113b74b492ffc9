Partial Class frmZaiMsNenkanYosanInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です
    Private components As System.ComponentModel.IContainer
    Friend WithEvents pnlCursorIdoSettei As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents dgdYosan As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents cboKiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Friend WithEvents shtYosan As Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
    Friend WithEvents uclKiKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclAtamaDashiKamokulabel As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclCursorIdoSettei As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclAtamaDashiKamoku As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents optCursorIdoSettei1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optCursorIdoSettei0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim SheetToolTipDataCollection1 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiMsNenkanYosanInput))
        Me.cboKiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
        Me.optCursorIdoSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optCursorIdoSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.pnlCursorIdoSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.dgdYosan = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtYosan = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
        Me.uclKiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclAtamaDashiKamokulabel = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclCursorIdoSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclAtamaDashiKamoku = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
        CType(Me.cboKiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCursorIdoSettei.SuspendLayout()
        Me.dgdYosan.SuspendLayout()
        CType(Me.shtYosan, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後退"
        Me.uclBaseFunction.SF9KeyText = "一括ｸﾘｱ"
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.MoveShiftEnter = False
        Me.btnBaseAffirmation.TabIndex = 6
        '
        'cboKiKbn
        '
        Me.cboKiKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.cboKiKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboKiKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboKiKbn.Location = New System.Drawing.Point(108, 48)
        Me.cboKiKbn.MenuCenterEnabled = True
        Me.cboKiKbn.MenuLeftEnabled = True
        Me.cboKiKbn.MenuRightEnabled = True
        Me.cboKiKbn.Name = "cboKiKbn"
        Me.cboKiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DisplayPullDown, GrapeCity.Win.Input.KeyActions.NextTabStop})
        Me.cboKiKbn.Size = New System.Drawing.Size(68, 20)
        Me.cboKiKbn.TabIndex = 0
        Me.cboKiKbn.Value = ""
        '
        'optCursorIdoSettei1
        '
        Me.optCursorIdoSettei1.Location = New System.Drawing.Point(88, 4)
        Me.optCursorIdoSettei1.Name = "optCursorIdoSettei1"
        Me.optCursorIdoSettei1.Size = New System.Drawing.Size(76, 20)
        Me.optCursorIdoSettei1.TabIndex = 4
        Me.optCursorIdoSettei1.Text = "縦移動"
        '
        'optCursorIdoSettei0
        '
        Me.optCursorIdoSettei0.Checked = True
        Me.optCursorIdoSettei0.Location = New System.Drawing.Point(4, 4)
        Me.optCursorIdoSettei0.Name = "optCursorIdoSettei0"
        Me.optCursorIdoSettei0.Size = New System.Drawing.Size(76, 20)
        Me.optCursorIdoSettei0.TabIndex = 3
        Me.optCursorIdoSettei0.TabStop = True
        Me.optCursorIdoSettei0.Text = "横移動"
        '
        'pnlCursorIdoSettei
        '
        Me.pnlCursorIdoSettei.Controls.Add(Me.optCursorIdoSettei1)
        Me.pnlCursorIdoSettei.Controls.Add(Me.optCursorIdoSettei0)
        Me.pnlCursorIdoSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlCursorIdoSettei.Location = New System.Drawing.Point(832, 84)
        Me.pnlCursorIdoSettei.Name = "pnlCursorIdoSettei"
        Me.pnlCursorIdoSettei.Size = New System.Drawing.Size(168, 28)
        Me.pnlCursorIdoSettei.TabIndex = 2
        Me.pnlCursorIdoSettei.TabStop = True
        '
        'dgdYosan
        '
        Me.dgdYosan.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgdYosan.Controls.Add(Me.shtYosan)
        Me.dgdYosan.KeepHighlighted = False
        Me.dgdYosan.Location = New System.Drawing.Point(16, 128)
        Me.dgdYosan.Name = "dgdYosan"
        Me.dgdYosan.ShowTabs = False
        Me.dgdYosan.Size = New System.Drawing.Size(980, 421)
        Me.dgdYosan.TabFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdYosan.TabIndex = 5
        '
        'shtYosan
        '
        Me.shtYosan.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtYosan.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.shtYosan.Data = CType(resources.GetObject("shtYosan.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtYosan.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.SheetHelpKind.OnlyCustomInfo
        Me.shtYosan.HoldBackColor = System.Drawing.Color.Empty
        Me.shtYosan.HoldForeColor = System.Drawing.Color.Empty
        Me.shtYosan.Location = New System.Drawing.Point(2, 2)
        Me.shtYosan.Name = "shtYosan"
        Me.shtYosan.Size = New System.Drawing.Size(959, 400)
        Me.shtYosan.TabIndex = 5
        Me.shtYosan.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'uclKiKbn
        '
        Me.uclKiKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclKiKbn.Location = New System.Drawing.Point(16, 48)
        Me.uclKiKbn.Name = "uclKiKbn"
        Me.uclKiKbn.Size = New System.Drawing.Size(84, 20)
        Me.uclKiKbn.TabIndex = 63
        Me.uclKiKbn.TabStop = False
        Me.uclKiKbn.Text = "入力区分"
        '
        'uclAtamaDashiKamokulabel
        '
        Me.uclAtamaDashiKamokulabel.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclAtamaDashiKamokulabel.Location = New System.Drawing.Point(16, 88)
        Me.uclAtamaDashiKamokulabel.Name = "uclAtamaDashiKamokulabel"
        Me.uclAtamaDashiKamokulabel.Size = New System.Drawing.Size(84, 20)
        Me.uclAtamaDashiKamokulabel.TabIndex = 64
        Me.uclAtamaDashiKamokulabel.TabStop = False
        Me.uclAtamaDashiKamokulabel.Text = "科目コード"
        '
        'uclCursorIdoSettei
        '
        Me.uclCursorIdoSettei.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclCursorIdoSettei.Location = New System.Drawing.Point(680, 88)
        Me.uclCursorIdoSettei.Name = "uclCursorIdoSettei"
        Me.uclCursorIdoSettei.Size = New System.Drawing.Size(144, 20)
        Me.uclCursorIdoSettei.TabIndex = 65
        Me.uclCursorIdoSettei.TabStop = False
        Me.uclCursorIdoSettei.Text = "カーソル移動設定"
        '
        'uclAtamaDashiKamoku
        '
        Me.uclAtamaDashiKamoku.GuideData = Nothing
        Me.uclAtamaDashiKamoku.IsPLKamokuOnlyFlg = True
        Me.uclAtamaDashiKamoku.Location = New System.Drawing.Point(108, 88)
        Me.uclAtamaDashiKamoku.Modified = False
        Me.uclAtamaDashiKamoku.Name = "uclAtamaDashiKamoku"
        Me.uclAtamaDashiKamoku.Size = New System.Drawing.Size(40, 20)
        Me.uclAtamaDashiKamoku.TabIndex = 1
        '
        'frmZaiMsNenkanYosanInput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.uclAtamaDashiKamoku)
        Me.Controls.Add(Me.uclCursorIdoSettei)
        Me.Controls.Add(Me.uclAtamaDashiKamokulabel)
        Me.Controls.Add(Me.uclKiKbn)
        Me.Controls.Add(Me.dgdYosan)
        Me.Controls.Add(Me.pnlCursorIdoSettei)
        Me.Controls.Add(Me.cboKiKbn)
        Me.Name = "frmZaiMsNenkanYosanInput"
        Me.Text = "予算登録・訂正"
        Me.UseExclusion = True
        Me.UseProgress = True
        Me.Controls.SetChildIndex(Me.cboKiKbn, 0)
        Me.Controls.SetChildIndex(Me.pnlCursorIdoSettei, 0)
        Me.Controls.SetChildIndex(Me.dgdYosan, 0)
        Me.Controls.SetChildIndex(Me.uclKiKbn, 0)
        Me.Controls.SetChildIndex(Me.uclAtamaDashiKamokulabel, 0)
        Me.Controls.SetChildIndex(Me.uclCursorIdoSettei, 0)
        Me.Controls.SetChildIndex(Me.uclAtamaDashiKamoku, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        CType(Me.cboKiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCursorIdoSettei.ResumeLayout(False)
        Me.dgdYosan.ResumeLayout(False)
        CType(Me.shtYosan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
