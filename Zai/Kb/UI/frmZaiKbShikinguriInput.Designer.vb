<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiKbShikinguriInput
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim SheetToolTipDataCollection1 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiKbShikinguriInput))
        Me.uclCursorIdoSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlCursorIdoSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optCursorIdoSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optCursorIdoSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclInputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.cboInputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
        Me.dgdShikinguriEntry = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtShikinguriEntry = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
        Me.pnlCursorIdoSettei.SuspendLayout()
        CType(Me.cboInputKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdShikinguriEntry.SuspendLayout()
        CType(Me.shtShikinguriEntry, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.F9KeyText = "出力指示"
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後退"
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.MoveShiftEnter = False
        Me.btnBaseAffirmation.TabIndex = 5
        '
        'uclCursorIdoSettei
        '
        Me.uclCursorIdoSettei.Location = New System.Drawing.Point(440, 48)
        Me.uclCursorIdoSettei.Name = "uclCursorIdoSettei"
        Me.uclCursorIdoSettei.Size = New System.Drawing.Size(152, 20)
        Me.uclCursorIdoSettei.TabIndex = 72
        Me.uclCursorIdoSettei.TabStop = False
        Me.uclCursorIdoSettei.Text = "カーソル移動設定"
        '
        'pnlCursorIdoSettei
        '
        Me.pnlCursorIdoSettei.Controls.Add(Me.optCursorIdoSettei1)
        Me.pnlCursorIdoSettei.Controls.Add(Me.optCursorIdoSettei0)
        Me.pnlCursorIdoSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlCursorIdoSettei.Location = New System.Drawing.Point(592, 48)
        Me.pnlCursorIdoSettei.Name = "pnlCursorIdoSettei"
        Me.pnlCursorIdoSettei.Size = New System.Drawing.Size(168, 20)
        Me.pnlCursorIdoSettei.TabIndex = 1
        '
        'optCursorIdoSettei1
        '
        Me.optCursorIdoSettei1.Location = New System.Drawing.Point(88, 0)
        Me.optCursorIdoSettei1.Name = "optCursorIdoSettei1"
        Me.optCursorIdoSettei1.Size = New System.Drawing.Size(72, 20)
        Me.optCursorIdoSettei1.TabIndex = 3
        Me.optCursorIdoSettei1.Text = "縦移動"
        '
        'optCursorIdoSettei0
        '
        Me.optCursorIdoSettei0.Checked = True
        Me.optCursorIdoSettei0.Location = New System.Drawing.Point(8, 0)
        Me.optCursorIdoSettei0.Name = "optCursorIdoSettei0"
        Me.optCursorIdoSettei0.Size = New System.Drawing.Size(72, 20)
        Me.optCursorIdoSettei0.TabIndex = 2
        Me.optCursorIdoSettei0.TabStop = True
        Me.optCursorIdoSettei0.Text = "横移動"
        '
        'uclInputKbn
        '
        Me.uclInputKbn.Location = New System.Drawing.Point(16, 48)
        Me.uclInputKbn.Name = "uclInputKbn"
        Me.uclInputKbn.Size = New System.Drawing.Size(88, 20)
        Me.uclInputKbn.TabIndex = 74
        Me.uclInputKbn.TabStop = False
        Me.uclInputKbn.Text = "入力区分"
        '
        'cboInputKbn
        '
        Me.cboInputKbn.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.cboInputKbn.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.cboInputKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboInputKbn.DropDownWidth = 120
        Me.cboInputKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboInputKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboInputKbn.Location = New System.Drawing.Point(112, 48)
        Me.cboInputKbn.Name = "cboInputKbn"
        Me.cboInputKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboInputKbn.Size = New System.Drawing.Size(60, 20)
        Me.cboInputKbn.TabIndex = 0
        Me.cboInputKbn.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.cboInputKbn.Value = ""
        '
        'dgdShikinguriEntry
        '
        Me.dgdShikinguriEntry.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgdShikinguriEntry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dgdShikinguriEntry.Controls.Add(Me.shtShikinguriEntry)
        Me.dgdShikinguriEntry.KeepHighlighted = False
        Me.dgdShikinguriEntry.Location = New System.Drawing.Point(16, 72)
        Me.dgdShikinguriEntry.Name = "dgdShikinguriEntry"
        Me.dgdShikinguriEntry.ShowTabs = False
        Me.dgdShikinguriEntry.Size = New System.Drawing.Size(975, 479)
        Me.dgdShikinguriEntry.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdShikinguriEntry.TabIndex = 4
        '
        'shtShikinguriEntry
        '
        Me.shtShikinguriEntry.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtShikinguriEntry.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.shtShikinguriEntry.Data = CType(resources.GetObject("shtShikinguriEntry.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtShikinguriEntry.HelpKind = CType(1, Jalnorex.Ixvorio.Framework.Data.FwkConst.SheetHelpKind)
        Me.shtShikinguriEntry.HoldBackColor = System.Drawing.Color.Empty
        Me.shtShikinguriEntry.HoldForeColor = System.Drawing.Color.Empty
        Me.shtShikinguriEntry.Location = New System.Drawing.Point(1, 1)
        Me.shtShikinguriEntry.Name = "shtShikinguriEntry"
        Me.shtShikinguriEntry.Size = New System.Drawing.Size(956, 460)
        Me.shtShikinguriEntry.TabIndex = 4
        Me.shtShikinguriEntry.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'frmZaiKbShikinguriInput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.dgdShikinguriEntry)
        Me.Controls.Add(Me.cboInputKbn)
        Me.Controls.Add(Me.uclInputKbn)
        Me.Controls.Add(Me.uclCursorIdoSettei)
        Me.Controls.Add(Me.pnlCursorIdoSettei)
        Me.Name = "frmZaiKbShikinguriInput"
        Me.Text = "資金繰実績及び予定登録・訂正"
        Me.UseExclusion = True
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.pnlCursorIdoSettei, 0)
        Me.Controls.SetChildIndex(Me.uclCursorIdoSettei, 0)
        Me.Controls.SetChildIndex(Me.uclInputKbn, 0)
        Me.Controls.SetChildIndex(Me.cboInputKbn, 0)
        Me.Controls.SetChildIndex(Me.dgdShikinguriEntry, 0)
        Me.pnlCursorIdoSettei.ResumeLayout(False)
        CType(Me.cboInputKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdShikinguriEntry.ResumeLayout(False)
        CType(Me.shtShikinguriEntry, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents uclCursorIdoSettei As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlCursorIdoSettei As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optCursorIdoSettei1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optCursorIdoSettei0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclInputKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents cboInputKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Friend WithEvents dgdShikinguriEntry As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents shtShikinguriEntry As Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
End Class
