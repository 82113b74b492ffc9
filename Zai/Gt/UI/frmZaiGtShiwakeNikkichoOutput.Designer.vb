<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiGtShiwakeNikkichoOutput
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
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.pnlOutputKbn = New Ixvorio.Framework.UI.JalnorexPanel()
        Me.optOutputKbn1 = New Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optOutputKbn0 = New Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclOutputKbn = New Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlOutputMonth = New Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblOutputToMonth = New Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblOutputFromTo = New Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblOutputFromMonth = New Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclToMonth = New Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor()
        Me.uclFromMonth = New Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor()
        Me.uclOutputMonth = New Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlKessanShiwake = New Ixvorio.Framework.UI.JalnorexPanel()
        Me.optKessanShiwake2 = New Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclKessanShiwake = New Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optKessanShiwake1 = New Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKessanShiwake0 = New Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbOutputSortNumber = New Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optOutputSortNumber1 = New Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optOutputSortNumber0 = New Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbBumonOutput = New Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optBumonOutput1 = New Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optBumonOutput0 = New Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclShiwakeNikkichoOutput = New Ixvorio.Zai.Fw.UI.ZaiFwSlipSearch()
        Me.optCSV = New Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDuplex.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        Me.pnlMyNumber.SuspendLayout()
        Me.pnlOutputKbn.SuspendLayout()
        Me.pnlOutputMonth.SuspendLayout()
        Me.pnlKessanShiwake.SuspendLayout()
        CType(Me.gpbOutputSortNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbOutputSortNumber.SuspendLayout()
        CType(Me.gpbBumonOutput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbBumonOutput.SuspendLayout()
        Me.SuspendLayout()
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Size = New System.Drawing.Size(524, 96)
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
        Me.pnlOutputShurui.Controls.Add(Me.optCSV)
        Me.pnlOutputShurui.TabIndex = 0
        Me.pnlOutputShurui.Controls.SetChildIndex(Me.lblOutput, 0)
        Me.pnlOutputShurui.Controls.SetChildIndex(Me.optExcel, 0)
        Me.pnlOutputShurui.Controls.SetChildIndex(Me.optPreview, 0)
        Me.pnlOutputShurui.Controls.SetChildIndex(Me.optPdf, 0)
        Me.pnlOutputShurui.Controls.SetChildIndex(Me.optPrintOut, 0)
        Me.pnlOutputShurui.Controls.SetChildIndex(Me.lblOutputColon, 0)
        Me.pnlOutputShurui.Controls.SetChildIndex(Me.optCSV, 0)
        '
        'pnlPrintShurui
        '
        Me.pnlPrintShurui.Location = New System.Drawing.Point(5, 496)
        Me.pnlPrintShurui.TabIndex = 9
        Me.pnlPrintShurui.Visible = False
        '
        'optMultiPage
        '
        Me.optMultiPage.Enabled = True
        Me.optMultiPage.TabIndex = 4
        '
        'JalnorexGroupBox1
        '
        appearance4.ForeColor = System.Drawing.Color.Blue
        Me.JalnorexGroupBox1.HeaderAppearance = appearance4
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Location = New System.Drawing.Point(5, 528)
        Me.pnlDuplex.TabIndex = 10
        Me.pnlDuplex.Visible = False
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Location = New System.Drawing.Point(5, 176)
        Me.JalnorexPanel1.TabIndex = 1
        '
        'optSinglePage
        '
        Me.optSinglePage.Enabled = True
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
        'pnlOutputKbn
        '
        Me.pnlOutputKbn.Controls.Add(Me.optOutputKbn1)
        Me.pnlOutputKbn.Controls.Add(Me.optOutputKbn0)
        Me.pnlOutputKbn.Controls.Add(Me.uclOutputKbn)
        Me.pnlOutputKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlOutputKbn.Location = New System.Drawing.Point(5, 210)
        Me.pnlOutputKbn.Name = "pnlOutputKbn"
        Me.pnlOutputKbn.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputKbn.TabIndex = 2
        '
        'optOutputKbn1
        '
        Me.optOutputKbn1.Location = New System.Drawing.Point(216, 3)
        Me.optOutputKbn1.Name = "optOutputKbn1"
        Me.optOutputKbn1.Size = New System.Drawing.Size(72, 24)
        Me.optOutputKbn1.TabIndex = 6
        Me.optOutputKbn1.Text = "翌期"
        '
        'optOutputKbn0
        '
        Me.optOutputKbn0.Checked = True
        Me.optOutputKbn0.Location = New System.Drawing.Point(132, 3)
        Me.optOutputKbn0.Name = "optOutputKbn0"
        Me.optOutputKbn0.Size = New System.Drawing.Size(64, 24)
        Me.optOutputKbn0.TabIndex = 5
        Me.optOutputKbn0.TabStop = True
        Me.optOutputKbn0.Text = "当期"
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
        'pnlOutputMonth
        '
        Me.pnlOutputMonth.Controls.Add(Me.lblOutputToMonth)
        Me.pnlOutputMonth.Controls.Add(Me.lblOutputFromTo)
        Me.pnlOutputMonth.Controls.Add(Me.lblOutputFromMonth)
        Me.pnlOutputMonth.Controls.Add(Me.uclToMonth)
        Me.pnlOutputMonth.Controls.Add(Me.uclFromMonth)
        Me.pnlOutputMonth.Controls.Add(Me.uclOutputMonth)
        Me.pnlOutputMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlOutputMonth.Location = New System.Drawing.Point(5, 244)
        Me.pnlOutputMonth.Name = "pnlOutputMonth"
        Me.pnlOutputMonth.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputMonth.TabIndex = 3
        '
        'lblOutputToMonth
        '
        Me.lblOutputToMonth.Location = New System.Drawing.Point(246, 6)
        Me.lblOutputToMonth.Name = "lblOutputToMonth"
        Me.lblOutputToMonth.Size = New System.Drawing.Size(24, 16)
        Me.lblOutputToMonth.TabIndex = 5
        Me.lblOutputToMonth.Text = "月"
        '
        'lblOutputFromTo
        '
        Me.lblOutputFromTo.Location = New System.Drawing.Point(187, 6)
        Me.lblOutputFromTo.Name = "lblOutputFromTo"
        Me.lblOutputFromTo.Size = New System.Drawing.Size(24, 24)
        Me.lblOutputFromTo.TabIndex = 4
        Me.lblOutputFromTo.Text = "～"
        '
        'lblOutputFromMonth
        '
        Me.lblOutputFromMonth.Location = New System.Drawing.Point(162, 6)
        Me.lblOutputFromMonth.Name = "lblOutputFromMonth"
        Me.lblOutputFromMonth.Size = New System.Drawing.Size(24, 16)
        Me.lblOutputFromMonth.TabIndex = 3
        Me.lblOutputFromMonth.Text = "月"
        '
        'uclToMonth
        '
        Me.uclToMonth.GuideData = Nothing
        Me.uclToMonth.Location = New System.Drawing.Point(216, 4)
        Me.uclToMonth.Modified = False
        Me.uclToMonth.Name = "uclToMonth"
        Me.uclToMonth.ShiwakeStartCheck = True
        Me.uclToMonth.Size = New System.Drawing.Size(24, 20)
        Me.uclToMonth.TabIndex = 8
        Me.uclToMonth.Value = Nothing
        '
        'uclFromMonth
        '
        Me.uclFromMonth.GuideData = Nothing
        Me.uclFromMonth.Location = New System.Drawing.Point(132, 4)
        Me.uclFromMonth.Modified = False
        Me.uclFromMonth.Name = "uclFromMonth"
        Me.uclFromMonth.ShiwakeStartCheck = True
        Me.uclFromMonth.Size = New System.Drawing.Size(24, 20)
        Me.uclFromMonth.TabIndex = 7
        Me.uclFromMonth.Value = Nothing
        '
        'uclOutputMonth
        '
        Me.uclOutputMonth.Location = New System.Drawing.Point(4, 3)
        Me.uclOutputMonth.Name = "uclOutputMonth"
        Me.uclOutputMonth.Size = New System.Drawing.Size(125, 24)
        Me.uclOutputMonth.TabIndex = 0
        Me.uclOutputMonth.TabStop = False
        Me.uclOutputMonth.Text = "出力月"
        '
        'pnlKessanShiwake
        '
        Me.pnlKessanShiwake.Controls.Add(Me.optKessanShiwake2)
        Me.pnlKessanShiwake.Controls.Add(Me.uclKessanShiwake)
        Me.pnlKessanShiwake.Controls.Add(Me.optKessanShiwake1)
        Me.pnlKessanShiwake.Controls.Add(Me.optKessanShiwake0)
        Me.pnlKessanShiwake.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlKessanShiwake.Location = New System.Drawing.Point(5, 278)
        Me.pnlKessanShiwake.Name = "pnlKessanShiwake"
        Me.pnlKessanShiwake.Size = New System.Drawing.Size(480, 28)
        Me.pnlKessanShiwake.TabIndex = 4
        '
        'optKessanShiwake2
        '
        Me.optKessanShiwake2.Location = New System.Drawing.Point(332, 3)
        Me.optKessanShiwake2.Name = "optKessanShiwake2"
        Me.optKessanShiwake2.Size = New System.Drawing.Size(128, 24)
        Me.optKessanShiwake2.TabIndex = 11
        Me.optKessanShiwake2.Text = "決算仕訳のみ"
        '
        'uclKessanShiwake
        '
        Me.uclKessanShiwake.Location = New System.Drawing.Point(4, 3)
        Me.uclKessanShiwake.Name = "uclKessanShiwake"
        Me.uclKessanShiwake.Size = New System.Drawing.Size(125, 24)
        Me.uclKessanShiwake.TabIndex = 2
        Me.uclKessanShiwake.TabStop = False
        Me.uclKessanShiwake.Text = "決算仕訳"
        '
        'optKessanShiwake1
        '
        Me.optKessanShiwake1.Location = New System.Drawing.Point(216, 3)
        Me.optKessanShiwake1.Name = "optKessanShiwake1"
        Me.optKessanShiwake1.Size = New System.Drawing.Size(88, 24)
        Me.optKessanShiwake1.TabIndex = 10
        Me.optKessanShiwake1.Text = "含まない"
        '
        'optKessanShiwake0
        '
        Me.optKessanShiwake0.Checked = True
        Me.optKessanShiwake0.Location = New System.Drawing.Point(132, 3)
        Me.optKessanShiwake0.Name = "optKessanShiwake0"
        Me.optKessanShiwake0.Size = New System.Drawing.Size(64, 24)
        Me.optKessanShiwake0.TabIndex = 9
        Me.optKessanShiwake0.TabStop = True
        Me.optKessanShiwake0.Text = "含む"
        '
        'gpbOutputSortNumber
        '
        Me.gpbOutputSortNumber.Controls.Add(Me.optOutputSortNumber1)
        Me.gpbOutputSortNumber.Controls.Add(Me.optOutputSortNumber0)
        Me.gpbOutputSortNumber.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbOutputSortNumber.HeaderAppearance = appearance1
        Me.gpbOutputSortNumber.Location = New System.Drawing.Point(5, 310)
        Me.gpbOutputSortNumber.Name = "gpbOutputSortNumber"
        Me.gpbOutputSortNumber.Size = New System.Drawing.Size(230, 50)
        Me.gpbOutputSortNumber.TabIndex = 5
        Me.gpbOutputSortNumber.Text = "出力順"
        '
        'optOutputSortNumber1
        '
        Me.optOutputSortNumber1.Location = New System.Drawing.Point(120, 24)
        Me.optOutputSortNumber1.Name = "optOutputSortNumber1"
        Me.optOutputSortNumber1.Size = New System.Drawing.Size(80, 24)
        Me.optOutputSortNumber1.TabIndex = 13
        Me.optOutputSortNumber1.Text = "入力順"
        '
        'optOutputSortNumber0
        '
        Me.optOutputSortNumber0.Checked = True
        Me.optOutputSortNumber0.Location = New System.Drawing.Point(15, 24)
        Me.optOutputSortNumber0.Name = "optOutputSortNumber0"
        Me.optOutputSortNumber0.Size = New System.Drawing.Size(80, 24)
        Me.optOutputSortNumber0.TabIndex = 12
        Me.optOutputSortNumber0.TabStop = True
        Me.optOutputSortNumber0.Text = "日付順"
        '
        'gpbBumonOutput
        '
        Me.gpbBumonOutput.Controls.Add(Me.optBumonOutput1)
        Me.gpbBumonOutput.Controls.Add(Me.optBumonOutput0)
        Me.gpbBumonOutput.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbBumonOutput.HeaderAppearance = appearance2
        Me.gpbBumonOutput.Location = New System.Drawing.Point(5, 360)
        Me.gpbBumonOutput.Name = "gpbBumonOutput"
        Me.gpbBumonOutput.Size = New System.Drawing.Size(230, 50)
        Me.gpbBumonOutput.TabIndex = 6
        Me.gpbBumonOutput.Text = "部門別に出力"
        '
        'optBumonOutput1
        '
        Me.optBumonOutput1.Checked = True
        Me.optBumonOutput1.Location = New System.Drawing.Point(120, 24)
        Me.optBumonOutput1.Name = "optBumonOutput1"
        Me.optBumonOutput1.Size = New System.Drawing.Size(80, 24)
        Me.optBumonOutput1.TabIndex = 15
        Me.optBumonOutput1.TabStop = True
        Me.optBumonOutput1.Text = "いいえ"
        '
        'optBumonOutput0
        '
        Me.optBumonOutput0.Location = New System.Drawing.Point(15, 24)
        Me.optBumonOutput0.Name = "optBumonOutput0"
        Me.optBumonOutput0.Size = New System.Drawing.Size(80, 24)
        Me.optBumonOutput0.TabIndex = 14
        Me.optBumonOutput0.Text = "はい"
        '
        'uclShiwakeNikkichoOutput
        '
        Me.uclShiwakeNikkichoOutput.BumonNaibuIDFrom = -1
        Me.uclShiwakeNikkichoOutput.BumonNaibuIDTo = -1
        Me.uclShiwakeNikkichoOutput.KiKbn = Zai.Fw.Data.ZaiFwConst.KiKbn.Toki
        Me.uclShiwakeNikkichoOutput.Location = New System.Drawing.Point(488, 176)
        Me.uclShiwakeNikkichoOutput.Name = "uclShiwakeNikkichoOutput"
        Me.uclShiwakeNikkichoOutput.Size = New System.Drawing.Size(480, 184)
        Me.uclShiwakeNikkichoOutput.TabIndex = 7
        Me.uclShiwakeNikkichoOutput.ZeikomiSanmanKbn = 0
        '
        'optCSV
        '
        Me.optCSV.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.optCSV.Location = New System.Drawing.Point(412, 3)
        Me.optCSV.Name = "optCSV"
        Me.optCSV.Size = New System.Drawing.Size(60, 24)
        Me.optCSV.TabIndex = 10001
        Me.optCSV.Text = "CSV"
        '
        'frmZaiGtShiwakeNikkichoOutput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.uclShiwakeNikkichoOutput)
        Me.Controls.Add(Me.gpbBumonOutput)
        Me.Controls.Add(Me.gpbOutputSortNumber)
        Me.Controls.Add(Me.pnlKessanShiwake)
        Me.Controls.Add(Me.pnlOutputMonth)
        Me.Controls.Add(Me.pnlOutputKbn)
        Me.Etc1Caption = "部数"
        Me.Etc1Visible = True
        Me.GroupCode = New String() {"ZaiTest6"}
        Me.HikaeVisible = False
        Me.IsDummyProgressbar = False
        Me.isManualProgressPageUp = True
        Me.JimushoHikaeVisible = False
        Me.JumenVisible = False
        Me.Name = "frmZaiGtShiwakeNikkichoOutput"
        Me.OutputOrderDirection = Ixvorio.Framework.Report.Engine.frmFwkPrintShijiBase.Direction.Desc
        Me.TeishutsuVisible = False
        Me.Text = "仕訳日記帳出力"
        Me.Controls.SetChildIndex(Me.pnlMyNumber, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputKbn, 0)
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
        Me.Controls.SetChildIndex(Me.pnlOutputMonth, 0)
        Me.Controls.SetChildIndex(Me.pnlKessanShiwake, 0)
        Me.Controls.SetChildIndex(Me.gpbOutputSortNumber, 0)
        Me.Controls.SetChildIndex(Me.gpbBumonOutput, 0)
        Me.Controls.SetChildIndex(Me.uclShiwakeNikkichoOutput, 0)
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDuplex.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.pnlMyNumber.ResumeLayout(False)
        Me.pnlOutputKbn.ResumeLayout(False)
        Me.pnlOutputMonth.ResumeLayout(False)
        Me.pnlKessanShiwake.ResumeLayout(False)
        CType(Me.gpbOutputSortNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbOutputSortNumber.ResumeLayout(False)
        CType(Me.gpbBumonOutput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbBumonOutput.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlOutputKbn As Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents uclOutputKbn As Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlOutputMonth As Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents uclOutputMonth As Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlKessanShiwake As Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents uclKessanShiwake As Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents gpbBumonOutput As Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents uclShiwakeNikkichoOutput As Ixvorio.Zai.Fw.UI.ZaiFwSlipSearch
    Friend WithEvents optOutputKbn1 As Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputKbn0 As Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents lblOutputFromTo As Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents optKessanShiwake2 As Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKessanShiwake1 As Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKessanShiwake0 As Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optBumonOutput1 As Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optBumonOutput0 As Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents lblOutputToMonth As Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblOutputFromMonth As Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents optOutputSortNumber1 As Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputSortNumber0 As Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclToMonth As Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents uclFromMonth As Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents optCSV As Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbOutputSortNumber As Ixvorio.Framework.UI.JalnorexGroupBox
End Class
