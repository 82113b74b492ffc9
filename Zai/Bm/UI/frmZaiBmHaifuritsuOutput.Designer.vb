Partial Class frmZaiBmHaifuritsuOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents pnlBumonRange As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents uclBumonRange As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblBumonRangeFromTo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclFromBumonCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents txtFromBumonName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents uclToBumonCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents txtToBumonName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pnlBumonRange = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclBumonRange = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclFromBumonCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor()
        Me.txtFromBumonName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclToBumonCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor()
        Me.txtToBumonName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.lblBumonRangeFromTo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDuplex.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        Me.pnlBumonRange.SuspendLayout()
        CType(Me.txtFromBumonName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToBumonName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Size = New System.Drawing.Size(524, 120)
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
        'pnlOutputShurui
        '
        Me.pnlOutputShurui.TabIndex = 0
        '
        'pnlPrintShurui
        '
        Me.pnlPrintShurui.Location = New System.Drawing.Point(5, 496)
        Me.pnlPrintShurui.TabIndex = 3
        Me.pnlPrintShurui.TabStop = False
        Me.pnlPrintShurui.Visible = False
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Location = New System.Drawing.Point(5, 528)
        Me.pnlDuplex.TabIndex = 4
        Me.pnlDuplex.TabStop = False
        Me.pnlDuplex.Visible = False
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Location = New System.Drawing.Point(5, 176)
        Me.JalnorexPanel1.TabIndex = 1
        '
        'uclFunction
        '
        Me.uclFunction.SF12KeyText = "全終了"
        '
        'uclHeader
        '
        Me.uclHeader.IsDisplayBtnTodokede = True
        '
        'pnlBumonRange
        '
        Me.pnlBumonRange.Controls.Add(Me.uclBumonRange)
        Me.pnlBumonRange.Controls.Add(Me.uclFromBumonCode)
        Me.pnlBumonRange.Controls.Add(Me.txtFromBumonName)
        Me.pnlBumonRange.Controls.Add(Me.uclToBumonCode)
        Me.pnlBumonRange.Controls.Add(Me.txtToBumonName)
        Me.pnlBumonRange.Controls.Add(Me.lblBumonRangeFromTo)
        Me.pnlBumonRange.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlBumonRange.Location = New System.Drawing.Point(5, 210)
        Me.pnlBumonRange.Name = "pnlBumonRange"
        Me.pnlBumonRange.Size = New System.Drawing.Size(579, 28)
        Me.pnlBumonRange.TabIndex = 2
        Me.pnlBumonRange.TabStop = True
        '
        'uclBumonRange
        '
        Me.uclBumonRange.Location = New System.Drawing.Point(4, 3)
        Me.uclBumonRange.Name = "uclBumonRange"
        Me.uclBumonRange.Size = New System.Drawing.Size(125, 24)
        Me.uclBumonRange.TabIndex = 6
        Me.uclBumonRange.TabStop = False
        Me.uclBumonRange.Text = "部門範囲"
        '
        'uclFromBumonCode
        '
        Me.uclFromBumonCode.GuideData = Nothing
        Me.uclFromBumonCode.Location = New System.Drawing.Point(132, 4)
        Me.uclFromBumonCode.Modified = False
        Me.uclFromBumonCode.Name = "uclFromBumonCode"
        Me.uclFromBumonCode.Size = New System.Drawing.Size(40, 20)
        Me.uclFromBumonCode.TabIndex = 0
        '
        'txtFromBumonName
        '
        Me.txtFromBumonName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFromBumonName.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtFromBumonName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFromBumonName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFromBumonName.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtFromBumonName.Location = New System.Drawing.Point(171, 4)
        Me.txtFromBumonName.Name = "txtFromBumonName"
        Me.txtFromBumonName.ReadOnly = True
        Me.txtFromBumonName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextNoWrap, GrapeCity.Win.Input.KeyActions.PreviousNoWrap})
        Me.txtFromBumonName.Size = New System.Drawing.Size(168, 20)
        Me.txtFromBumonName.TabIndex = 1
        Me.txtFromBumonName.TabStop = False
        Me.txtFromBumonName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclToBumonCode
        '
        Me.uclToBumonCode.GuideData = Nothing
        Me.uclToBumonCode.Location = New System.Drawing.Point(368, 4)
        Me.uclToBumonCode.Modified = False
        Me.uclToBumonCode.Name = "uclToBumonCode"
        Me.uclToBumonCode.Size = New System.Drawing.Size(40, 20)
        Me.uclToBumonCode.TabIndex = 2
        '
        'txtToBumonName
        '
        Me.txtToBumonName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtToBumonName.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtToBumonName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtToBumonName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToBumonName.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtToBumonName.Location = New System.Drawing.Point(407, 4)
        Me.txtToBumonName.Name = "txtToBumonName"
        Me.txtToBumonName.ReadOnly = True
        Me.txtToBumonName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextNoWrap, GrapeCity.Win.Input.KeyActions.PreviousNoWrap})
        Me.txtToBumonName.Size = New System.Drawing.Size(168, 20)
        Me.txtToBumonName.TabIndex = 3
        Me.txtToBumonName.TabStop = False
        Me.txtToBumonName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblBumonRangeFromTo
        '
        Me.lblBumonRangeFromTo.Location = New System.Drawing.Point(346, 7)
        Me.lblBumonRangeFromTo.Name = "lblBumonRangeFromTo"
        Me.lblBumonRangeFromTo.Size = New System.Drawing.Size(24, 20)
        Me.lblBumonRangeFromTo.TabIndex = 3
        Me.lblBumonRangeFromTo.Text = "～"
        '
        'frmZaiBmHaifuritsuOutput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlBumonRange)
        Me.Etc1Caption = "部数"
        Me.Etc1Visible = True
        Me.GroupCode = New String() {"ZaiTest5"}
        Me.HikaeVisible = False
        Me.JimushoHikaeVisible = False
        Me.JumenVisible = False
        Me.Name = "frmZaiBmHaifuritsuOutput"
        Me.OutputOrderDirection = Framework.Report.Engine.frmFwkPrintShijiBase.Direction.Vertical
        Me.TeishutsuVisible = False
        Me.Text = "部門別配賦率一覧表出力"
        Me.Controls.SetChildIndex(Me.JalnorexStatusBar1, 0)
        Me.Controls.SetChildIndex(Me.JalnorexPanel1, 0)
        Me.Controls.SetChildIndex(Me.btnAllClear, 0)
        Me.Controls.SetChildIndex(Me.pnlDuplex, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputShurui, 0)
        Me.Controls.SetChildIndex(Me.JalnorexGroupBox1, 0)
        Me.Controls.SetChildIndex(Me.pnlPrintShurui, 0)
        Me.Controls.SetChildIndex(Me.JalnorexPanel2, 0)
        Me.Controls.SetChildIndex(Me.uclHeader, 0)
        Me.Controls.SetChildIndex(Me.uclFunction, 0)
        Me.Controls.SetChildIndex(Me.btnAllSelect, 0)
        Me.Controls.SetChildIndex(Me.JalnorexFixGuide1, 0)
        Me.Controls.SetChildIndex(Me.pnlBumonRange, 0)
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDuplex.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.pnlBumonRange.ResumeLayout(False)
        CType(Me.txtFromBumonName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToBumonName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
