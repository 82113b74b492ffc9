Option Strict On     '厳密な型チェックを行う
Option Explicit On   '明示的な変数宣言が必須
Option Infer Off       '型推論を行わない


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiHjNenkanShukeiOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiHjNenkanShukeiOutput))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.pnlKessanShiwake = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optKessanShiwake1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKessanShiwake0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclKessanShiwake = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclOutputMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor()
        Me.lblOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclOutputMonthColon = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlOutputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclOutputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optOutputKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optOutputKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclFromKamokuCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor()
        Me.gpbKamokuCodeRange = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.uclToKamokuCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor()
        Me.lblFromToKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.gpbOutputTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.txtOutputTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.pnlKingakuTanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optKingakuTanni1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKingakuTanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclKingakuTanni = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDuplex.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        Me.pnlMyNumber.SuspendLayout()
        Me.pnlKessanShiwake.SuspendLayout()
        Me.pnlOutputMonth.SuspendLayout()
        Me.pnlOutputKbn.SuspendLayout()
        CType(Me.gpbKamokuCodeRange, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKamokuCodeRange.SuspendLayout()
        CType(Me.gpbOutputTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbOutputTitle.SuspendLayout()
        CType(Me.txtOutputTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKingakuTanni.SuspendLayout()
        Me.SuspendLayout()
        '
        'JalnorexFixGuide1
        '
        Me.JalnorexFixGuide1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.JalnorexFixGuide1.Dock = System.Windows.Forms.DockStyle.None
        Me.JalnorexFixGuide1.FixGuideString = resources.GetString("JalnorexFixGuide1.FixGuideString")
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.TabIndex = 10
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
        Me.pnlPrintShurui.Location = New System.Drawing.Point(5, 504)
        Me.pnlPrintShurui.Visible = False
        '
        'optMultiPage
        '
        Me.optMultiPage.Enabled = True
        '
        'JalnorexGroupBox1
        '
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.JalnorexGroupBox1.HeaderAppearance = Appearance1
        '
        'btnAllSelect
        '
        Me.btnAllSelect.TabIndex = 11
        '
        'btnAllClear
        '
        Me.btnAllClear.TabIndex = 12
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Location = New System.Drawing.Point(5, 520)
        Me.pnlDuplex.Visible = False
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Location = New System.Drawing.Point(5, 176)
        '
        'optSinglePage
        '
        Me.optSinglePage.Enabled = True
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
        'pnlKessanShiwake
        '
        Me.pnlKessanShiwake.Controls.Add(Me.optKessanShiwake1)
        Me.pnlKessanShiwake.Controls.Add(Me.optKessanShiwake0)
        Me.pnlKessanShiwake.Controls.Add(Me.uclKessanShiwake)
        Me.pnlKessanShiwake.Location = New System.Drawing.Point(5, 278)
        Me.pnlKessanShiwake.Name = "pnlKessanShiwake"
        Me.pnlKessanShiwake.Size = New System.Drawing.Size(480, 28)
        Me.pnlKessanShiwake.TabIndex = 7
        '
        'optKessanShiwake1
        '
        Me.optKessanShiwake1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKessanShiwake1.Location = New System.Drawing.Point(216, 3)
        Me.optKessanShiwake1.Name = "optKessanShiwake1"
        Me.optKessanShiwake1.Size = New System.Drawing.Size(88, 24)
        Me.optKessanShiwake1.TabIndex = 6
        Me.optKessanShiwake1.Text = "含まない"
        '
        'optKessanShiwake0
        '
        Me.optKessanShiwake0.Checked = True
        Me.optKessanShiwake0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKessanShiwake0.Location = New System.Drawing.Point(132, 3)
        Me.optKessanShiwake0.Name = "optKessanShiwake0"
        Me.optKessanShiwake0.Size = New System.Drawing.Size(64, 24)
        Me.optKessanShiwake0.TabIndex = 6
        Me.optKessanShiwake0.TabStop = True
        Me.optKessanShiwake0.Text = "含む"
        '
        'uclKessanShiwake
        '
        Me.uclKessanShiwake.Location = New System.Drawing.Point(4, 3)
        Me.uclKessanShiwake.Name = "uclKessanShiwake"
        Me.uclKessanShiwake.Size = New System.Drawing.Size(125, 24)
        Me.uclKessanShiwake.TabIndex = 0
        Me.uclKessanShiwake.TabStop = False
        Me.uclKessanShiwake.Text = "決算仕訳"
        '
        'pnlOutputMonth
        '
        Me.pnlOutputMonth.Controls.Add(Me.uclOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.lblOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.uclOutputMonthColon)
        Me.pnlOutputMonth.Location = New System.Drawing.Point(5, 244)
        Me.pnlOutputMonth.Name = "pnlOutputMonth"
        Me.pnlOutputMonth.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputMonth.TabIndex = 6
        '
        'uclOutputMonth
        '
        Me.uclOutputMonth.GuideData = Nothing
        Me.uclOutputMonth.Location = New System.Drawing.Point(132, 4)
        Me.uclOutputMonth.Modified = False
        Me.uclOutputMonth.Name = "uclOutputMonth"
        Me.uclOutputMonth.ShiwakeStartCheck = True
        Me.uclOutputMonth.Size = New System.Drawing.Size(24, 20)
        Me.uclOutputMonth.TabIndex = 6
        Me.uclOutputMonth.Value = Nothing
        '
        'lblOutputMonth
        '
        Me.lblOutputMonth.Location = New System.Drawing.Point(162, 6)
        Me.lblOutputMonth.Name = "lblOutputMonth"
        Me.lblOutputMonth.Size = New System.Drawing.Size(24, 16)
        Me.lblOutputMonth.TabIndex = 2
        Me.lblOutputMonth.Text = "月"
        '
        'uclOutputMonthColon
        '
        Me.uclOutputMonthColon.Location = New System.Drawing.Point(4, 3)
        Me.uclOutputMonthColon.Name = "uclOutputMonthColon"
        Me.uclOutputMonthColon.Size = New System.Drawing.Size(125, 24)
        Me.uclOutputMonthColon.TabIndex = 0
        Me.uclOutputMonthColon.TabStop = False
        Me.uclOutputMonthColon.Text = "出力月"
        '
        'pnlOutputKbn
        '
        Me.pnlOutputKbn.Controls.Add(Me.uclOutputKbn)
        Me.pnlOutputKbn.Controls.Add(Me.optOutputKbn0)
        Me.pnlOutputKbn.Controls.Add(Me.optOutputKbn1)
        Me.pnlOutputKbn.Location = New System.Drawing.Point(5, 210)
        Me.pnlOutputKbn.Name = "pnlOutputKbn"
        Me.pnlOutputKbn.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputKbn.TabIndex = 5
        '
        'uclOutputKbn
        '
        Me.uclOutputKbn.Location = New System.Drawing.Point(4, 3)
        Me.uclOutputKbn.Name = "uclOutputKbn"
        Me.uclOutputKbn.Size = New System.Drawing.Size(125, 24)
        Me.uclOutputKbn.TabIndex = 0
        Me.uclOutputKbn.TabStop = False
        Me.uclOutputKbn.Text = "出力区分"
        '
        'optOutputKbn0
        '
        Me.optOutputKbn0.Checked = True
        Me.optOutputKbn0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optOutputKbn0.Location = New System.Drawing.Point(132, 3)
        Me.optOutputKbn0.Name = "optOutputKbn0"
        Me.optOutputKbn0.Size = New System.Drawing.Size(58, 24)
        Me.optOutputKbn0.TabIndex = 3
        Me.optOutputKbn0.TabStop = True
        Me.optOutputKbn0.Text = "当期"
        '
        'optOutputKbn1
        '
        Me.optOutputKbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optOutputKbn1.Location = New System.Drawing.Point(216, 3)
        Me.optOutputKbn1.Name = "optOutputKbn1"
        Me.optOutputKbn1.Size = New System.Drawing.Size(55, 24)
        Me.optOutputKbn1.TabIndex = 3
        Me.optOutputKbn1.Text = "翌期"
        '
        'uclFromKamokuCode
        '
        Me.uclFromKamokuCode.HojoGuideData = Nothing
        Me.uclFromKamokuCode.HojoModified = False
        Me.uclFromKamokuCode.IsHiddenCodePlaceholder = False
        Me.uclFromKamokuCode.KamokuGuideData = Nothing
        Me.uclFromKamokuCode.KamokuModified = False
        Me.uclFromKamokuCode.Location = New System.Drawing.Point(16, 24)
        Me.uclFromKamokuCode.Name = "uclFromKamokuCode"
        Me.uclFromKamokuCode.Size = New System.Drawing.Size(96, 20)
        Me.uclFromKamokuCode.TabIndex = 20
        '
        'gpbKamokuCodeRange
        '
        Me.gpbKamokuCodeRange.Controls.Add(Me.uclToKamokuCode)
        Me.gpbKamokuCodeRange.Controls.Add(Me.lblFromToKamoku)
        Me.gpbKamokuCodeRange.Controls.Add(Me.uclFromKamokuCode)
        Me.gpbKamokuCodeRange.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbKamokuCodeRange.HeaderAppearance = Appearance2
        Me.gpbKamokuCodeRange.Location = New System.Drawing.Point(5, 346)
        Me.gpbKamokuCodeRange.Name = "gpbKamokuCodeRange"
        Me.gpbKamokuCodeRange.Size = New System.Drawing.Size(275, 50)
        Me.gpbKamokuCodeRange.TabIndex = 9
        Me.gpbKamokuCodeRange.Text = "出力勘定科目・補助範囲"
        '
        'uclToKamokuCode
        '
        Me.uclToKamokuCode.HojoGuideData = Nothing
        Me.uclToKamokuCode.HojoModified = False
        Me.uclToKamokuCode.IsHiddenCodePlaceholder = False
        Me.uclToKamokuCode.KamokuGuideData = Nothing
        Me.uclToKamokuCode.KamokuModified = False
        Me.uclToKamokuCode.Location = New System.Drawing.Point(146, 24)
        Me.uclToKamokuCode.Name = "uclToKamokuCode"
        Me.uclToKamokuCode.Size = New System.Drawing.Size(96, 20)
        Me.uclToKamokuCode.TabIndex = 21
        '
        'lblFromToKamoku
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblFromToKamoku.Appearance = Appearance3
        Me.lblFromToKamoku.Location = New System.Drawing.Point(117, 24)
        Me.lblFromToKamoku.Name = "lblFromToKamoku"
        Me.lblFromToKamoku.Size = New System.Drawing.Size(24, 24)
        Me.lblFromToKamoku.TabIndex = 13
        Me.lblFromToKamoku.Text = "～"
        '
        'gpbOutputTitle
        '
        Me.gpbOutputTitle.Controls.Add(Me.txtOutputTitle)
        Me.gpbOutputTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance4.ForeColor = System.Drawing.Color.Blue
        Me.gpbOutputTitle.HeaderAppearance = Appearance4
        Me.gpbOutputTitle.Location = New System.Drawing.Point(5, 402)
        Me.gpbOutputTitle.Name = "gpbOutputTitle"
        Me.gpbOutputTitle.Size = New System.Drawing.Size(219, 50)
        Me.gpbOutputTitle.TabIndex = 10
        Me.gpbOutputTitle.Text = "出力タイトル"
        '
        'txtOutputTitle
        '
        Me.txtOutputTitle.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtOutputTitle.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtOutputTitle.Location = New System.Drawing.Point(16, 24)
        Me.txtOutputTitle.MaxLength = 16
        Me.txtOutputTitle.Name = "txtOutputTitle"
        Me.txtOutputTitle.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtOutputTitle.Size = New System.Drawing.Size(184, 20)
        Me.txtOutputTitle.TabIndex = 0
        Me.txtOutputTitle.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'pnlKingakuTanni
        '
        Me.pnlKingakuTanni.Controls.Add(Me.optKingakuTanni1)
        Me.pnlKingakuTanni.Controls.Add(Me.optKingakuTanni)
        Me.pnlKingakuTanni.Controls.Add(Me.uclKingakuTanni)
        Me.pnlKingakuTanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlKingakuTanni.Location = New System.Drawing.Point(5, 312)
        Me.pnlKingakuTanni.Name = "pnlKingakuTanni"
        Me.pnlKingakuTanni.Size = New System.Drawing.Size(480, 28)
        Me.pnlKingakuTanni.TabIndex = 8
        '
        'optKingakuTanni1
        '
        Me.optKingakuTanni1.Location = New System.Drawing.Point(216, 3)
        Me.optKingakuTanni1.Name = "optKingakuTanni1"
        Me.optKingakuTanni1.Size = New System.Drawing.Size(56, 24)
        Me.optKingakuTanni1.TabIndex = 1
        Me.optKingakuTanni1.Text = "千円"
        '
        'optKingakuTanni
        '
        Me.optKingakuTanni.Checked = True
        Me.optKingakuTanni.Location = New System.Drawing.Point(132, 3)
        Me.optKingakuTanni.Name = "optKingakuTanni"
        Me.optKingakuTanni.Size = New System.Drawing.Size(40, 24)
        Me.optKingakuTanni.TabIndex = 0
        Me.optKingakuTanni.TabStop = True
        Me.optKingakuTanni.Text = "円"
        '
        'uclKingakuTanni
        '
        Me.uclKingakuTanni.Location = New System.Drawing.Point(4, 3)
        Me.uclKingakuTanni.Name = "uclKingakuTanni"
        Me.uclKingakuTanni.Size = New System.Drawing.Size(125, 24)
        Me.uclKingakuTanni.TabIndex = 0
        Me.uclKingakuTanni.TabStop = False
        Me.uclKingakuTanni.Text = "金額単位"
        '
        'frmZaiHjNenkanShukeiOutput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlKingakuTanni)
        Me.Controls.Add(Me.gpbOutputTitle)
        Me.Controls.Add(Me.gpbKamokuCodeRange)
        Me.Controls.Add(Me.pnlKessanShiwake)
        Me.Controls.Add(Me.pnlOutputMonth)
        Me.Controls.Add(Me.pnlOutputKbn)
        Me.Etc1Caption = "部数"
        Me.Etc1Visible = True
        Me.HikaeVisible = False
        Me.JimushoHikaeVisible = False
        Me.JumenVisible = False
        Me.Name = "frmZaiHjNenkanShukeiOutput"
        Me.OutputOrderDirection = CType(1, Jalnorex.Ixvorio.Framework.Report.Engine.frmFwkPrintShijiBase.Direction)
        Me.TeishutsuVisible = False
        Me.Text = "年間日別集計表出力"
        Me.Controls.SetChildIndex(Me.pnlMyNumber, 0)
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
        Me.Controls.SetChildIndex(Me.pnlOutputKbn, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputMonth, 0)
        Me.Controls.SetChildIndex(Me.pnlKessanShiwake, 0)
        Me.Controls.SetChildIndex(Me.gpbKamokuCodeRange, 0)
        Me.Controls.SetChildIndex(Me.gpbOutputTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlKingakuTanni, 0)
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDuplex.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.pnlMyNumber.ResumeLayout(False)
        Me.pnlKessanShiwake.ResumeLayout(False)
        Me.pnlOutputMonth.ResumeLayout(False)
        Me.pnlOutputKbn.ResumeLayout(False)
        CType(Me.gpbKamokuCodeRange, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKamokuCodeRange.ResumeLayout(False)
        CType(Me.gpbOutputTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbOutputTitle.ResumeLayout(False)
        CType(Me.txtOutputTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKingakuTanni.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlKessanShiwake As Framework.UI.JalnorexPanel
    Friend WithEvents uclKessanShiwake As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlOutputMonth As Framework.UI.JalnorexPanel
    Friend WithEvents pnlOutputKbn As Framework.UI.JalnorexPanel
    Friend WithEvents uclOutputKbn As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblFromToKamoku As Framework.UI.JalnorexLabel
    Friend WithEvents gpbOutputTitle As Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbKamokuCodeRange As Framework.UI.JalnorexGroupBox
    Friend WithEvents txtOutputTitle As Framework.UI.JalnorexTextEditor
    Friend WithEvents pnlKingakuTanni As Framework.UI.JalnorexPanel
    Friend WithEvents optKingakuTanni1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKingakuTanni As Zai.Fw.UI.ZaiFwEqualLayoutWithColon

    Friend WithEvents uclOutputMonthColon As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclOutputMonth As Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents lblOutputMonth As Framework.UI.JalnorexLabel
    Friend WithEvents optKessanShiwake1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKessanShiwake0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKingakuTanni As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclFromKamokuCode As Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents uclToKamokuCode As Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
End Class
