Partial Class frmZaiKbKessanKomokuOutput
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

    Friend WithEvents pnlKessanShiwake As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optKessanShiwake0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKessanShiwake1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKessanShiwake As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlOutputTanni As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optOutputTanni1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputTanni0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclOutputTanni As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optOutputTanni2 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlOutputMonthColon As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents lblOutputMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclOutputMonth As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents uclOutputMonthColon As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.pnlOutputMonthColon = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclOutputMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor()
        Me.uclOutputMonthColon = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlKessanShiwake = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optKessanShiwake0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKessanShiwake1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclKessanShiwake = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlOutputTanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optOutputTanni2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optOutputTanni1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optOutputTanni0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclOutputTanni = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDuplex.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        Me.pnlOutputMonthColon.SuspendLayout()
        Me.pnlKessanShiwake.SuspendLayout()
        Me.pnlOutputTanni.SuspendLayout()
        Me.SuspendLayout()
        '
        'JalnorexFixGuide1
        '
        Me.JalnorexFixGuide1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.JalnorexFixGuide1.Dock = System.Windows.Forms.DockStyle.None
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.TabIndex = 11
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
        Me.pnlPrintShurui.Location = New System.Drawing.Point(5, 520)
        Me.pnlPrintShurui.Visible = False
        '
        'optMultiPage
        '
        Me.optMultiPage.TabIndex = 4
        '
        'JalnorexGroupBox1
        '
        Appearance3.ForeColor = System.Drawing.Color.Blue
        Me.JalnorexGroupBox1.HeaderAppearance = Appearance3
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Location = New System.Drawing.Point(5, 520)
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
        Me.uclFunction.F6KeyText = "出力様式"
        Me.uclFunction.SF12KeyText = "全終了"
        '
        'uclHeader
        '
        Me.uclHeader.IsDisplayBtnTodokede = True
        '
        'pnlOutputMonthColon
        '
        Me.pnlOutputMonthColon.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlOutputMonthColon.Controls.Add(Me.lblOutputMonth)
        Me.pnlOutputMonthColon.Controls.Add(Me.uclOutputMonth)
        Me.pnlOutputMonthColon.Controls.Add(Me.uclOutputMonthColon)
        Me.pnlOutputMonthColon.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlOutputMonthColon.Location = New System.Drawing.Point(5, 210)
        Me.pnlOutputMonthColon.Name = "pnlOutputMonthColon"
        Me.pnlOutputMonthColon.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputMonthColon.TabIndex = 3
        '
        'lblOutputMonth
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblOutputMonth.Appearance = Appearance4
        Me.lblOutputMonth.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblOutputMonth.Location = New System.Drawing.Point(162, 3)
        Me.lblOutputMonth.Name = "lblOutputMonth"
        Me.lblOutputMonth.Size = New System.Drawing.Size(20, 24)
        Me.lblOutputMonth.TabIndex = 3
        Me.lblOutputMonth.Text = "月"
        '
        'uclOutputMonth
        '
        Me.uclOutputMonth.GuideData = Nothing
        Me.uclOutputMonth.Location = New System.Drawing.Point(132, 3)
        Me.uclOutputMonth.Modified = False
        Me.uclOutputMonth.Name = "uclOutputMonth"
        Me.uclOutputMonth.Size = New System.Drawing.Size(24, 20)
        Me.uclOutputMonth.TabIndex = 5
        Me.uclOutputMonth.Value = Nothing
        '
        'uclOutputMonthColon
        '
        Me.uclOutputMonthColon.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.uclOutputMonthColon.Location = New System.Drawing.Point(4, 3)
        Me.uclOutputMonthColon.Name = "uclOutputMonthColon"
        Me.uclOutputMonthColon.Size = New System.Drawing.Size(125, 24)
        Me.uclOutputMonthColon.TabIndex = 0
        Me.uclOutputMonthColon.TabStop = False
        Me.uclOutputMonthColon.Text = "出力月"
        '
        'pnlKessanShiwake
        '
        Me.pnlKessanShiwake.Controls.Add(Me.optKessanShiwake0)
        Me.pnlKessanShiwake.Controls.Add(Me.optKessanShiwake1)
        Me.pnlKessanShiwake.Controls.Add(Me.uclKessanShiwake)
        Me.pnlKessanShiwake.Location = New System.Drawing.Point(5, 244)
        Me.pnlKessanShiwake.Name = "pnlKessanShiwake"
        Me.pnlKessanShiwake.Size = New System.Drawing.Size(480, 28)
        Me.pnlKessanShiwake.TabIndex = 4
        '
        'optKessanShiwake0
        '
        Me.optKessanShiwake0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKessanShiwake0.Location = New System.Drawing.Point(216, 3)
        Me.optKessanShiwake0.Name = "optKessanShiwake0"
        Me.optKessanShiwake0.Size = New System.Drawing.Size(88, 24)
        Me.optKessanShiwake0.TabIndex = 7
        Me.optKessanShiwake0.Text = "含まない"
        '
        'optKessanShiwake1
        '
        Me.optKessanShiwake1.Checked = True
        Me.optKessanShiwake1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKessanShiwake1.Location = New System.Drawing.Point(132, 3)
        Me.optKessanShiwake1.Name = "optKessanShiwake1"
        Me.optKessanShiwake1.Size = New System.Drawing.Size(64, 24)
        Me.optKessanShiwake1.TabIndex = 6
        Me.optKessanShiwake1.TabStop = True
        Me.optKessanShiwake1.Text = "含む"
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
        'pnlOutputTanni
        '
        Me.pnlOutputTanni.Controls.Add(Me.optOutputTanni2)
        Me.pnlOutputTanni.Controls.Add(Me.optOutputTanni1)
        Me.pnlOutputTanni.Controls.Add(Me.optOutputTanni0)
        Me.pnlOutputTanni.Controls.Add(Me.uclOutputTanni)
        Me.pnlOutputTanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlOutputTanni.Location = New System.Drawing.Point(5, 278)
        Me.pnlOutputTanni.Name = "pnlOutputTanni"
        Me.pnlOutputTanni.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputTanni.TabIndex = 5
        '
        'optOutputTanni2
        '
        Me.optOutputTanni2.Location = New System.Drawing.Point(300, 3)
        Me.optOutputTanni2.Name = "optOutputTanni2"
        Me.optOutputTanni2.Size = New System.Drawing.Size(70, 24)
        Me.optOutputTanni2.TabIndex = 10
        Me.optOutputTanni2.Text = "百万円"
        '
        'optOutputTanni1
        '
        Me.optOutputTanni1.Location = New System.Drawing.Point(216, 3)
        Me.optOutputTanni1.Name = "optOutputTanni1"
        Me.optOutputTanni1.Size = New System.Drawing.Size(56, 24)
        Me.optOutputTanni1.TabIndex = 9
        Me.optOutputTanni1.Text = "千円"
        '
        'optOutputTanni0
        '
        Me.optOutputTanni0.Checked = True
        Me.optOutputTanni0.Location = New System.Drawing.Point(132, 3)
        Me.optOutputTanni0.Name = "optOutputTanni0"
        Me.optOutputTanni0.Size = New System.Drawing.Size(36, 24)
        Me.optOutputTanni0.TabIndex = 8
        Me.optOutputTanni0.TabStop = True
        Me.optOutputTanni0.Text = "円"
        '
        'uclOutputTanni
        '
        Me.uclOutputTanni.Location = New System.Drawing.Point(4, 3)
        Me.uclOutputTanni.Name = "uclOutputTanni"
        Me.uclOutputTanni.Size = New System.Drawing.Size(125, 24)
        Me.uclOutputTanni.TabIndex = 0
        Me.uclOutputTanni.TabStop = False
        Me.uclOutputTanni.Text = "金額単位"
        '
        'frmZaiKbKessanKomokuOutput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlOutputTanni)
        Me.Controls.Add(Me.pnlKessanShiwake)
        Me.Controls.Add(Me.pnlOutputMonthColon)
        Me.Etc1Caption = "部数"
        Me.Etc1Visible = True
        Me.HikaeVisible = False
        Me.JimushoHikaeVisible = False
        Me.JumenVisible = False
        Me.Name = "frmZaiKbKessanKomokuOutput"
        Me.OutputOrderDirection = Jalnorex.Ixvorio.Framework.Report.Engine.frmFwkPrintShijiBase.Direction.Descending
        Me.TeishutsuVisible = False
        Me.Text = "決算書項目内容出力"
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
        Me.Controls.SetChildIndex(Me.pnlOutputMonthColon, 0)
        Me.Controls.SetChildIndex(Me.pnlKessanShiwake, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputTanni, 0)
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDuplex.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.pnlOutputMonthColon.ResumeLayout(False)
        Me.pnlKessanShiwake.ResumeLayout(False)
        Me.pnlOutputTanni.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
