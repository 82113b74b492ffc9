<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiBmYosanOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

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

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.pnlOutputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optOutputKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optOutputKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclOutputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlKingakuTanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optKingakuTanni0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKingakuTanni1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclKingakuTanni = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.txtFromBumonName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtToBumonName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclToBumonCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor()
        Me.lblFromTo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclBumonHanni = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlBumonHanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclFromBumonCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor()
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDuplex.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        Me.pnlOutputKbn.SuspendLayout()
        Me.pnlKingakuTanni.SuspendLayout()
        CType(Me.txtFromBumonName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToBumonName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBumonHanni.SuspendLayout()
        Me.SuspendLayout()
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Size = New System.Drawing.Size(524, 187)
        Me.JalnorexPanel2.TabIndex = 11
        '
        'optExcel
        '
        Me.optExcel.TabIndex = 2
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
        'pnlPrintShurui
        '
        Me.pnlPrintShurui.Enabled = False
        Me.pnlPrintShurui.Location = New System.Drawing.Point(4, 464)
        Me.pnlPrintShurui.TabStop = False
        Me.pnlPrintShurui.Visible = False
        '
        'optMultiPage
        '
        Me.optMultiPage.TabIndex = 4
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Enabled = False
        Me.pnlDuplex.Location = New System.Drawing.Point(4, 492)
        Me.pnlDuplex.TabStop = False
        Me.pnlDuplex.Visible = False
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Location = New System.Drawing.Point(5, 176)
        Me.JalnorexPanel1.TabIndex = 2
        '
        'optSinglePage
        '
        Me.optSinglePage.TabIndex = 3
        '
        'uclFunction
        '
        Me.uclFunction.SF12KeyText = "全終了"
        Me.uclFunction.SF2KeyText = "案内前進"
        Me.uclFunction.SF3KeyText = "案内後退"
        '
        'uclHeader
        '
        Me.uclHeader.IsDisplayBtnTodokede = True
        '
        'pnlOutputKbn
        '
        Me.pnlOutputKbn.Controls.Add(Me.optOutputKbn0)
        Me.pnlOutputKbn.Controls.Add(Me.optOutputKbn1)
        Me.pnlOutputKbn.Controls.Add(Me.uclOutputKbn)
        Me.pnlOutputKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlOutputKbn.Location = New System.Drawing.Point(5, 210)
        Me.pnlOutputKbn.Name = "pnlOutputKbn"
        Me.pnlOutputKbn.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputKbn.TabIndex = 3
        Me.pnlOutputKbn.TabStop = True
        '
        'optOutputKbn0
        '
        Me.optOutputKbn0.Checked = True
        Me.optOutputKbn0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optOutputKbn0.Location = New System.Drawing.Point(132, 3)
        Me.optOutputKbn0.Name = "optOutputKbn0"
        Me.optOutputKbn0.Size = New System.Drawing.Size(56, 24)
        Me.optOutputKbn0.TabIndex = 5
        Me.optOutputKbn0.TabStop = True
        Me.optOutputKbn0.Text = "当期"
        '
        'optOutputKbn1
        '
        Me.optOutputKbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optOutputKbn1.Location = New System.Drawing.Point(216, 3)
        Me.optOutputKbn1.Name = "optOutputKbn1"
        Me.optOutputKbn1.Size = New System.Drawing.Size(56, 24)
        Me.optOutputKbn1.TabIndex = 6
        Me.optOutputKbn1.Text = "翌期"
        '
        'uclOutputKbn
        '
        Me.uclOutputKbn.Location = New System.Drawing.Point(4, 3)
        Me.uclOutputKbn.Name = "uclOutputKbn"
        Me.uclOutputKbn.Size = New System.Drawing.Size(125, 24)
        Me.uclOutputKbn.TabIndex = 20
        Me.uclOutputKbn.TabStop = False
        Me.uclOutputKbn.Text = "出力区分"
        '
        'pnlKingakuTanni
        '
        Me.pnlKingakuTanni.Controls.Add(Me.optKingakuTanni0)
        Me.pnlKingakuTanni.Controls.Add(Me.optKingakuTanni1)
        Me.pnlKingakuTanni.Controls.Add(Me.uclKingakuTanni)
        Me.pnlKingakuTanni.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlKingakuTanni.Location = New System.Drawing.Point(5, 244)
        Me.pnlKingakuTanni.Name = "pnlKingakuTanni"
        Me.pnlKingakuTanni.Size = New System.Drawing.Size(480, 28)
        Me.pnlKingakuTanni.TabIndex = 4
        Me.pnlKingakuTanni.TabStop = True
        '
        'optKingakuTanni0
        '
        Me.optKingakuTanni0.Checked = True
        Me.optKingakuTanni0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKingakuTanni0.Location = New System.Drawing.Point(132, 3)
        Me.optKingakuTanni0.Name = "optKingakuTanni0"
        Me.optKingakuTanni0.Size = New System.Drawing.Size(33, 24)
        Me.optKingakuTanni0.TabIndex = 7
        Me.optKingakuTanni0.TabStop = True
        Me.optKingakuTanni0.Text = "円"
        '
        'optKingakuTanni1
        '
        Me.optKingakuTanni1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKingakuTanni1.Location = New System.Drawing.Point(216, 3)
        Me.optKingakuTanni1.Name = "optKingakuTanni1"
        Me.optKingakuTanni1.Size = New System.Drawing.Size(56, 24)
        Me.optKingakuTanni1.TabIndex = 8
        Me.optKingakuTanni1.Text = "千円"
        '
        'uclKingakuTanni
        '
        Me.uclKingakuTanni.Location = New System.Drawing.Point(4, 3)
        Me.uclKingakuTanni.Name = "uclKingakuTanni"
        Me.uclKingakuTanni.Size = New System.Drawing.Size(125, 24)
        Me.uclKingakuTanni.TabIndex = 20
        Me.uclKingakuTanni.TabStop = False
        Me.uclKingakuTanni.Text = "金額単位"
        '
        'txtFromBumonName
        '
        Me.txtFromBumonName.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFromBumonName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFromBumonName.Location = New System.Drawing.Point(171, 4)
        Me.txtFromBumonName.Name = "txtFromBumonName"
        Me.txtFromBumonName.ReadOnly = True
        Me.txtFromBumonName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFromBumonName.Size = New System.Drawing.Size(164, 20)
        Me.txtFromBumonName.TabIndex = 17
        Me.txtFromBumonName.TabStop = False
        Me.txtFromBumonName.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'txtToBumonName
        '
        Me.txtToBumonName.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtToBumonName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtToBumonName.Location = New System.Drawing.Point(403, 4)
        Me.txtToBumonName.Name = "txtToBumonName"
        Me.txtToBumonName.ReadOnly = True
        Me.txtToBumonName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtToBumonName.Size = New System.Drawing.Size(164, 20)
        Me.txtToBumonName.TabIndex = 18
        Me.txtToBumonName.TabStop = False
        Me.txtToBumonName.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'uclToBumonCode
        '
        Me.uclToBumonCode.BumonLevel = 0
        Me.uclToBumonCode.GuideData = Nothing
        Me.uclToBumonCode.IsKyotsuhiBumon = False
        Me.uclToBumonCode.IsNinniShukeisaki = False
        Me.uclToBumonCode.Location = New System.Drawing.Point(364, 4)
        Me.uclToBumonCode.Modified = False
        Me.uclToBumonCode.Name = "uclToBumonCode"
        Me.uclToBumonCode.Size = New System.Drawing.Size(40, 20)
        Me.uclToBumonCode.TabIndex = 10
        '
        'lblFromTo
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblFromTo.Appearance = Appearance1
        Me.lblFromTo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFromTo.Location = New System.Drawing.Point(342, 3)
        Me.lblFromTo.Name = "lblFromTo"
        Me.lblFromTo.Size = New System.Drawing.Size(20, 20)
        Me.lblFromTo.TabIndex = 19
        Me.lblFromTo.Text = "～"
        '
        'uclBumonHanni
        '
        Me.uclBumonHanni.Location = New System.Drawing.Point(4, 3)
        Me.uclBumonHanni.Name = "uclBumonHanni"
        Me.uclBumonHanni.Size = New System.Drawing.Size(125, 24)
        Me.uclBumonHanni.TabIndex = 20
        Me.uclBumonHanni.TabStop = False
        Me.uclBumonHanni.Text = "部門範囲"
        '
        'pnlBumonHanni
        '
        Me.pnlBumonHanni.Controls.Add(Me.uclBumonHanni)
        Me.pnlBumonHanni.Controls.Add(Me.txtFromBumonName)
        Me.pnlBumonHanni.Controls.Add(Me.uclToBumonCode)
        Me.pnlBumonHanni.Controls.Add(Me.lblFromTo)
        Me.pnlBumonHanni.Controls.Add(Me.txtToBumonName)
        Me.pnlBumonHanni.Controls.Add(Me.uclFromBumonCode)
        Me.pnlBumonHanni.Location = New System.Drawing.Point(5, 279)
        Me.pnlBumonHanni.Name = "pnlBumonHanni"
        Me.pnlBumonHanni.Size = New System.Drawing.Size(584, 28)
        Me.pnlBumonHanni.TabIndex = 5
        '
        'uclFromBumonCode
        '
        Me.uclFromBumonCode.BumonLevel = 0
        Me.uclFromBumonCode.GuideData = Nothing
        Me.uclFromBumonCode.IsKyotsuhiBumon = False
        Me.uclFromBumonCode.IsNinniShukeisaki = False
        Me.uclFromBumonCode.Location = New System.Drawing.Point(136, 4)
        Me.uclFromBumonCode.Modified = False
        Me.uclFromBumonCode.Name = "uclFromBumonCode"
        Me.uclFromBumonCode.Size = New System.Drawing.Size(40, 20)
        Me.uclFromBumonCode.TabIndex = 9
        '
        'frmZaiBmYosanOutput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlBumonHanni)
        Me.Controls.Add(Me.pnlKingakuTanni)
        Me.Controls.Add(Me.pnlOutputKbn)
        Me.Etc1Caption = "部数"
        Me.Etc1Visible = True
        Me.GroupCode = New String() {"ZaiTest"}
        Me.HikaeVisible = False
        Me.JimushoHikaeVisible = False
        Me.JumenVisible = False
        Me.Name = "frmZaiBmYosanOutput"
        Me.OutputOrderDirection = CType(1, Jalnorex.Ixvorio.Framework.Report.Engine.frmFwkPrintShijiBase.Direction)
        Me.TeishutsuVisible = False
        Me.Text = "部門別予算一覧表出力"
        Me.Controls.SetChildIndex(Me.pnlOutputKbn, 0)
        Me.Controls.SetChildIndex(Me.pnlKingakuTanni, 0)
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
        Me.Controls.SetChildIndex(Me.pnlBumonHanni, 0)
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDuplex.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.pnlOutputKbn.ResumeLayout(False)
        Me.pnlKingakuTanni.ResumeLayout(False)
        CType(Me.txtFromBumonName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToBumonName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBumonHanni.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Private WithEvents pnlOutputKbn As Framework.UI.JalnorexPanel
    Private WithEvents optOutputKbn0 As Framework.UI.JalnorexRadioButton
    Private WithEvents optOutputKbn1 As Framework.UI.JalnorexRadioButton
    Private WithEvents pnlKingakuTanni As Framework.UI.JalnorexPanel
    Private WithEvents optKingakuTanni0 As Framework.UI.JalnorexRadioButton
    Private WithEvents optKingakuTanni1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents txtFromBumonName As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtToBumonName As Framework.UI.JalnorexTextEditor
    Private WithEvents uclOutputKbn As Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents uclKingakuTanni As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclToBumonCode As Fw.UI.ZaiFwBumonIDTextEditor
    Private WithEvents uclBumonHanni As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblFromTo As Framework.UI.JalnorexLabel
    Friend WithEvents uclFromBumonCode As Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents pnlBumonHanni As Framework.UI.JalnorexPanel
End Class
