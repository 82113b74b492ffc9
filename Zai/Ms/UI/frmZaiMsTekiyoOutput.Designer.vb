Partial Class frmZaiMsTekiyoOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

    'Form は、コンポーネント一覧に後処理を実行するために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    'コンポーネント デザイナを使用して変更できます。  
    'コードエディタを使って変更しないでください。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents gpbKamokuHanni As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents txtToKamokuName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtFromKamokuName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents uclToKamokuCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents uclFromKamokuCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents lblFromToKamokuHanni As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    'メモ: 以下のプロシージャは、Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ApperanceControlBase1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ApperanceControlBase2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.gpbKamokuHanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.txtToKamokuName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtFromKamokuName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.uclToKamokuCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
        Me.uclFromKamokuCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
        Me.lblFromToKamokuHanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDuplex.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        CType(Me.gpbKamokuHanni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKamokuHanni.SuspendLayout()
        CType(Me.txtToKamokuName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFromKamokuName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.pnlOutputShurui.Location = New System.Drawing.Point(8, 142)
        '
        'pnlPrintShurui
        '
        Me.pnlPrintShurui.Location = New System.Drawing.Point(0, 488)
        Me.pnlPrintShurui.Visible = False
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Location = New System.Drawing.Point(0, 520)
        Me.pnlDuplex.Visible = False
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Location = New System.Drawing.Point(8, 176)
        '
        'uclFunction
        '
        Me.uclFunction.SF12KeyText = "全終了"
        '
        'uclHeader
        '
        Me.uclHeader.IsDisplayBtnTodokede = True
        '
        'gpbKamokuHanni
        '
        Me.gpbKamokuHanni.Controls.Add(Me.txtToKamokuName)
        Me.gpbKamokuHanni.Controls.Add(Me.txtFromKamokuName)
        Me.gpbKamokuHanni.Controls.Add(Me.uclToKamokuCode)
        Me.gpbKamokuHanni.Controls.Add(Me.uclFromKamokuCode)
        Me.gpbKamokuHanni.Controls.Add(Me.lblFromToKamokuHanni)
        Me.gpbKamokuHanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        ApperanceControlBase1.ForeColor = System.Drawing.Color.Blue
        Me.gpbKamokuHanni.HeaderAppearance = ApperanceControlBase1
        Me.gpbKamokuHanni.Location = New System.Drawing.Point(8, 216)
        Me.gpbKamokuHanni.Name = "gpbKamokuHanni"
        Me.gpbKamokuHanni.Size = New System.Drawing.Size(408, 56)
        Me.gpbKamokuHanni.TabIndex = 5
        Me.gpbKamokuHanni.Text = "科目範囲"
        '
        'txtToKamokuName
        '
        Me.txtToKamokuName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtToKamokuName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtToKamokuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToKamokuName.Location = New System.Drawing.Point(255, 24)
        Me.txtToKamokuName.Name = "txtToKamokuName"
        Me.txtToKamokuName.ReadOnly = True
        Me.txtToKamokuName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtToKamokuName.Size = New System.Drawing.Size(136, 20)
        Me.txtToKamokuName.TabIndex = 3
        Me.txtToKamokuName.TabStop = False
        Me.txtToKamokuName.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'txtFromKamokuName
        '
        Me.txtFromKamokuName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFromKamokuName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFromKamokuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFromKamokuName.Location = New System.Drawing.Point(55, 24)
        Me.txtFromKamokuName.Name = "txtFromKamokuName"
        Me.txtFromKamokuName.ReadOnly = True
        Me.txtFromKamokuName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFromKamokuName.Size = New System.Drawing.Size(136, 20)
        Me.txtFromKamokuName.TabIndex = 1
        Me.txtFromKamokuName.TabStop = False
        Me.txtFromKamokuName.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'uclToKamokuCode
        '
        Me.uclToKamokuCode.GuideData = Nothing
        Me.uclToKamokuCode.Location = New System.Drawing.Point(216, 24)
        Me.uclToKamokuCode.Modified = False
        Me.uclToKamokuCode.Name = "uclToKamokuCode"
        Me.uclToKamokuCode.Size = New System.Drawing.Size(40, 20)
        Me.uclToKamokuCode.TabIndex = 2
        '
        'uclFromKamokuCode
        '
        Me.uclFromKamokuCode.GuideData = Nothing
        Me.uclFromKamokuCode.Location = New System.Drawing.Point(16, 24)
        Me.uclFromKamokuCode.Modified = False
        Me.uclFromKamokuCode.Name = "uclFromKamokuCode"
        Me.uclFromKamokuCode.Size = New System.Drawing.Size(40, 20)
        Me.uclFromKamokuCode.TabIndex = 0
        '
        'lblFromToKamokuHanni
        '
        ApperanceControlBase2.TextVAlignAsString = "Middle"
        Me.lblFromToKamokuHanni.Appearance = ApperanceControlBase2
        Me.lblFromToKamokuHanni.Location = New System.Drawing.Point(194, 24)
        Me.lblFromToKamokuHanni.Name = "lblFromToKamokuHanni"
        Me.lblFromToKamokuHanni.Size = New System.Drawing.Size(24, 20)
        Me.lblFromToKamokuHanni.TabIndex = 4
        Me.lblFromToKamokuHanni.Text = "～"
        '
        'frmZaiMsTekiyoOutput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.gpbKamokuHanni)
        Me.Etc1Caption = "部数"
        Me.Etc1Visible = True
        Me.GroupCode = New String() {"ZaiTest"}
        Me.HikaeVisible = False
        Me.JimushoHikaeVisible = False
        Me.JumenVisible = False
        Me.Name = "frmZaiMsTekiyoOutput"
        Me.OutputOrderDirection = Jalnorex.Ixvorio.Framework.Report.Engine.frmFwkPrintShijiBase.Direction.UpToDown
        Me.TeishutsuVisible = False
        Me.Text = "摘要一覧表出力"
        Me.Controls.SetChildIndex(Me.gpbKamokuHanni, 0)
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
        Me.Controls.SetChildIndex(Me.JalnorexFixGuide1, 0)
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDuplex.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        CType(Me.gpbKamokuHanni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKamokuHanni.ResumeLayout(False)
        CType(Me.txtToKamokuName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFromKamokuName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
