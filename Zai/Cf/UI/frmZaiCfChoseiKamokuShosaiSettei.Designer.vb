<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiCfChoseiKamokuShosaiSettei
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Private WithEvents txtChoseiInputKbnName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Private WithEvents lblChoseiInputKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Private WithEvents lblChoseiKamoku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Private WithEvents txtChoseiKamokuName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Private WithEvents pnlSettei As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Private WithEvents txtChoseiKamoku As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor


    Private WithEvents txtChoseiInputKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim apLblChoseiInputKbn As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim apLblChoseiKamoku As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.txtChoseiInputKbnName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.lblChoseiInputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblChoseiKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtChoseiKamokuName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.pnlSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.txtChoseiKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtChoseiInputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        CType(Me.txtChoseiInputKbnName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChoseiKamokuName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChoseiKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChoseiInputKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'staBaseStatusBar
        '
        Me.staBaseStatusBar.TabIndex = 8
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.F5Enabled = False
        Me.uclBaseFunction.F6KeyText = "行追加"
        Me.uclBaseFunction.F7KeyText = "行挿入"
        Me.uclBaseFunction.F8KeyText = "行削除"
        Me.uclBaseFunction.SF12KeyText = ""
        Me.uclBaseFunction.SF2KeyText = "案内前進"
        Me.uclBaseFunction.SF3KeyText = "案内後退"
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後退"
        Me.uclBaseFunction.TabIndex = 7
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.TabIndex = 5
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.TabIndex = 6
        '
        'txtChoseiInputKbnName
        '
        Me.txtChoseiInputKbnName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiInputKbnName.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiInputKbnName.DisabledForeColor = System.Drawing.SystemColors.WindowText
        Me.txtChoseiInputKbnName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Focused, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiInputKbnName.Enabled = False
        Me.txtChoseiInputKbnName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiInputKbnName.Location = New System.Drawing.Point(183, 48)
        Me.txtChoseiInputKbnName.Name = "txtChoseiInputKbnName"
        Me.txtChoseiInputKbnName.ReadOnly = True
        Me.txtChoseiInputKbnName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextCell, GrapeCity.Win.Input.KeyActions.PreviousCell})
        Me.txtChoseiInputKbnName.Size = New System.Drawing.Size(484, 20)
        Me.txtChoseiInputKbnName.TabIndex = 1
        Me.txtChoseiInputKbnName.TabStop = False
        Me.txtChoseiInputKbnName.Text = "現金及び現金同等物の調整"
        Me.txtChoseiInputKbnName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblChoseiInputKbn
        '
        apLblChoseiInputKbn.TextVAlignAsString = "Middle"
        Me.lblChoseiInputKbn.Appearance = apLblChoseiInputKbn
        Me.lblChoseiInputKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoseiInputKbn.JustifyFull = True
        Me.lblChoseiInputKbn.Location = New System.Drawing.Point(16, 48)
        Me.lblChoseiInputKbn.Name = "lblChoseiInputKbn"
        Me.lblChoseiInputKbn.Size = New System.Drawing.Size(97, 20)
        Me.lblChoseiInputKbn.TabIndex = 9
        Me.lblChoseiInputKbn.Text = "調整入力区分"
        '
        'lblChoseiKamoku
        '
        apLblChoseiKamoku.TextVAlignAsString = "Middle"
        Me.lblChoseiKamoku.Appearance = apLblChoseiKamoku
        Me.lblChoseiKamoku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoseiKamoku.JustifyFull = True
        Me.lblChoseiKamoku.Location = New System.Drawing.Point(46, 80)
        Me.lblChoseiKamoku.Name = "lblChoseiKamoku"
        Me.lblChoseiKamoku.Size = New System.Drawing.Size(66, 23)
        Me.lblChoseiKamoku.TabIndex = 10
        Me.lblChoseiKamoku.Text = "調整科目"
        '
        'txtChoseiKamokuName
        '
        Me.txtChoseiKamokuName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiKamokuName.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiKamokuName.DisabledForeColor = System.Drawing.SystemColors.WindowText
        Me.txtChoseiKamokuName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Focused, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiKamokuName.Enabled = False
        Me.txtChoseiKamokuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiKamokuName.Location = New System.Drawing.Point(228, 80)
        Me.txtChoseiKamokuName.Name = "txtChoseiKamokuName"
        Me.txtChoseiKamokuName.ReadOnly = True
        Me.txtChoseiKamokuName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextCell, GrapeCity.Win.Input.KeyActions.PreviousCell})
        Me.txtChoseiKamokuName.Size = New System.Drawing.Size(328, 20)
        Me.txtChoseiKamokuName.TabIndex = 3
        Me.txtChoseiKamokuName.TabStop = False
        Me.txtChoseiKamokuName.Text = "現金及び現金同等物 期首残"
        Me.txtChoseiKamokuName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'pnlSettei
        '
        Me.pnlSettei.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlSettei.Location = New System.Drawing.Point(16, 120)
        Me.pnlSettei.Name = "pnlSettei"
        Me.pnlSettei.Size = New System.Drawing.Size(835, 432)
        Me.pnlSettei.TabIndex = 4
        '
        'txtChoseiKamoku
        '
        Me.txtChoseiKamoku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiKamoku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiKamoku.DisabledForeColor = System.Drawing.SystemColors.WindowText
        Me.txtChoseiKamoku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Focused, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiKamoku.Enabled = False
        Me.txtChoseiKamoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiKamoku.Location = New System.Drawing.Point(172, 80)
        Me.txtChoseiKamoku.Name = "txtChoseiKamoku"
        Me.txtChoseiKamoku.ReadOnly = True
        Me.txtChoseiKamoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextCell, GrapeCity.Win.Input.KeyActions.PreviousCell})
        Me.txtChoseiKamoku.Size = New System.Drawing.Size(40, 20)
        Me.txtChoseiKamoku.TabIndex = 2
        Me.txtChoseiKamoku.TabStop = False
        Me.txtChoseiKamoku.Text = "0104"
        Me.txtChoseiKamoku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtChoseiKamoku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtChoseiInputKbn
        '
        Me.txtChoseiInputKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiInputKbn.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiInputKbn.DisabledForeColor = System.Drawing.SystemColors.WindowText
        Me.txtChoseiInputKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Focused, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiInputKbn.Enabled = False
        Me.txtChoseiInputKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiInputKbn.Location = New System.Drawing.Point(160, 48)
        Me.txtChoseiInputKbn.Name = "txtChoseiInputKbn"
        Me.txtChoseiInputKbn.ReadOnly = True
        Me.txtChoseiInputKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextCell, GrapeCity.Win.Input.KeyActions.PreviousCell})
        Me.txtChoseiInputKbn.Size = New System.Drawing.Size(24, 20)
        Me.txtChoseiInputKbn.TabIndex = 11
        Me.txtChoseiInputKbn.TabStop = False
        Me.txtChoseiInputKbn.Text = "01"
        Me.txtChoseiInputKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtChoseiInputKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'frmZaiCfChoseiKamokuShosaiSettei
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.txtChoseiInputKbn)
        Me.Controls.Add(Me.pnlSettei)
        Me.Controls.Add(Me.lblChoseiKamoku)
        Me.Controls.Add(Me.txtChoseiKamoku)
        Me.Controls.Add(Me.txtChoseiKamokuName)
        Me.Controls.Add(Me.txtChoseiInputKbnName)
        Me.Controls.Add(Me.lblChoseiInputKbn)
        Me.Name = "frmZaiCfChoseiKamokuShosaiSettei"
        Me.Text = "調整科目詳細設定"
        Me.Controls.SetChildIndex(Me.lblChoseiInputKbn, 0)
        Me.Controls.SetChildIndex(Me.txtChoseiInputKbnName, 0)
        Me.Controls.SetChildIndex(Me.txtChoseiKamokuName, 0)
        Me.Controls.SetChildIndex(Me.txtChoseiKamoku, 0)
        Me.Controls.SetChildIndex(Me.lblChoseiKamoku, 0)
        Me.Controls.SetChildIndex(Me.pnlSettei, 0)
        Me.Controls.SetChildIndex(Me.txtChoseiInputKbn, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        CType(Me.txtChoseiInputKbnName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChoseiKamokuName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChoseiKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChoseiInputKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
