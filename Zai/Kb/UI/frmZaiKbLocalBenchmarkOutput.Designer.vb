<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiKbLocalBenchmarkOutput
    Inherits Zai.Fw.Report.frmZaiFwPrintShijiBase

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiKbLocalBenchmarkOutput))
        Me.pnlKessanShiwake = New Framework.UI.JalnorexPanel()
        Me.optKessanShiwake1 = New Framework.UI.JalnorexRadioButton()
        Me.optKessanShiwake0 = New Framework.UI.JalnorexRadioButton()
        Me.uclKessanShiwake = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlOutputMonth = New Framework.UI.JalnorexPanel()
        Me.uclOutputMonth = New Zai.Fw.UI.ZaiFwTsukiAppointTextEditor()
        Me.lblOutputMonth = New Framework.UI.JalnorexLabel()
        Me.uclOutputMonthColon = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblExcelHelp = New System.Windows.Forms.LinkLabel()
        Me.pnlOutputShurui.SuspendLayout
        Me.pnlPrintShurui.SuspendLayout
        CType(Me.JalnorexGroupBox1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.pnlDuplex.SuspendLayout
        Me.JalnorexPanel1.SuspendLayout
        Me.pnlMyNumber.SuspendLayout
        Me.pnlKessanShiwake.SuspendLayout
        Me.pnlOutputMonth.SuspendLayout
        Me.SuspendLayout
        '
        'JalnorexFixGuide1
        '
        Me.JalnorexFixGuide1.FixGuideString = resources.GetString("JalnorexFixGuide1.FixGuideString")
        Me.JalnorexFixGuide1.TabIndex = 12
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Size = New System.Drawing.Size(524, 62)
        Me.JalnorexPanel2.TabIndex = 5
        '
        'optPreview
        '
        Me.optPreview.Location = New System.Drawing.Point(300, 3)
        Me.optPreview.TabIndex = 2
        Me.optPreview.Visible = false
        '
        'optExcel
        '
        Me.optExcel.Checked = true
        Me.optExcel.Location = New System.Drawing.Point(136, 3)
        Me.optExcel.TabIndex = 0
        Me.optExcel.TabStop = true
        Me.optExcel.Visible = true
        '
        'optDirectPrint
        '
        Me.optDirectPrint.Checked = false
        Me.optDirectPrint.TabStop = false
        '
        'optFormPrint
        '
        Me.optFormPrint.Checked = true
        Me.optFormPrint.TabStop = true
        '
        'optPrintOut
        '
        Me.optPrintOut.Checked = false
        Me.optPrintOut.Location = New System.Drawing.Point(216, 3)
        Me.optPrintOut.TabIndex = 1
        Me.optPrintOut.TabStop = false
        Me.optPrintOut.Visible = false
        '
        'optPdf
        '
        Me.optPdf.Location = New System.Drawing.Point(416, 3)
        Me.optPdf.TabIndex = 3
        Me.optPdf.Visible = false
        '
        'pnlOutputShurui
        '
        Me.pnlOutputShurui.Size = New System.Drawing.Size(483, 28)
        '
        'pnlPrintShurui
        '
        Me.pnlPrintShurui.Location = New System.Drawing.Point(5, 470)
        Me.pnlPrintShurui.TabIndex = 9
        Me.pnlPrintShurui.Visible = false
        '
        'btnAllSelect
        '
        Me.btnAllSelect.TabIndex = 7
        '
        'btnAllClear
        '
        Me.btnAllClear.TabIndex = 8
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Location = New System.Drawing.Point(5, 499)
        Me.pnlDuplex.TabIndex = 10
        Me.pnlDuplex.Visible = false
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Location = New System.Drawing.Point(5, 528)
        Me.JalnorexPanel1.TabIndex = 11
        Me.JalnorexPanel1.Visible = false
        '
        'uclFunction
        '
        Me.uclFunction.F10Enabled = false
        Me.uclFunction.F10KeyText = ""
        Me.uclFunction.F6Enabled = false
        Me.uclFunction.F7Enabled = false
        Me.uclFunction.F7KeyText = ""
        Me.uclFunction.F8Enabled = false
        Me.uclFunction.F8KeyText = ""
        Me.uclFunction.SF12KeyText = "全終了"
        Me.uclFunction.TabIndex = 13
        '
        'uclHeader
        '
        Me.uclHeader.IsDisplayBtnTodokede = true
        Me.uclHeader.TabIndex = 15
        '
        'JalnorexStatusBar1
        '
        Me.JalnorexStatusBar1.TabIndex = 14
        '
        'pnlKessanShiwake
        '
        Me.pnlKessanShiwake.Controls.Add(Me.optKessanShiwake1)
        Me.pnlKessanShiwake.Controls.Add(Me.optKessanShiwake0)
        Me.pnlKessanShiwake.Controls.Add(Me.uclKessanShiwake)
        Me.pnlKessanShiwake.Location = New System.Drawing.Point(5, 206)
        Me.pnlKessanShiwake.Name = "pnlKessanShiwake"
        Me.pnlKessanShiwake.Size = New System.Drawing.Size(332, 30)
        Me.pnlKessanShiwake.TabIndex = 3
        '
        'optKessanShiwake1
        '
        Me.optKessanShiwake1.AutoSize = true
        Me.optKessanShiwake1.Location = New System.Drawing.Point(213, 6)
        Me.optKessanShiwake1.Name = "optKessanShiwake1"
        Me.optKessanShiwake1.Size = New System.Drawing.Size(89, 19)
        Me.optKessanShiwake1.TabIndex = 1
        Me.optKessanShiwake1.Text = "含まない"
        Me.optKessanShiwake1.UseVisualStyleBackColor = true
        '
        'optKessanShiwake0
        '
        Me.optKessanShiwake0.AutoSize = true
        Me.optKessanShiwake0.Checked = true
        Me.optKessanShiwake0.Location = New System.Drawing.Point(136, 6)
        Me.optKessanShiwake0.Name = "optKessanShiwake0"
        Me.optKessanShiwake0.Size = New System.Drawing.Size(57, 19)
        Me.optKessanShiwake0.TabIndex = 0
        Me.optKessanShiwake0.TabStop = true
        Me.optKessanShiwake0.Text = "含む"
        Me.optKessanShiwake0.UseVisualStyleBackColor = true
        '
        'uclKessanShiwake
        '
        Me.uclKessanShiwake.Location = New System.Drawing.Point(4, 6)
        Me.uclKessanShiwake.Name = "uclKessanShiwake"
        Me.uclKessanShiwake.Size = New System.Drawing.Size(125, 20)
        Me.uclKessanShiwake.TabIndex = 13
        Me.uclKessanShiwake.TabStop = false
        Me.uclKessanShiwake.Text = "決算仕訳"
        '
        'pnlOutputMonth
        '
        Me.pnlOutputMonth.BackColor = System.Drawing.Color.FromArgb(CType(CType(237,Byte),Integer), CType(CType(242,Byte),Integer), CType(CType(242,Byte),Integer))
        Me.pnlOutputMonth.Controls.Add(Me.uclOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.lblOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.uclOutputMonthColon)
        Me.pnlOutputMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.pnlOutputMonth.Location = New System.Drawing.Point(5, 174)
        Me.pnlOutputMonth.Name = "pnlOutputMonth"
        Me.pnlOutputMonth.Size = New System.Drawing.Size(218, 28)
        Me.pnlOutputMonth.TabIndex = 2
        '
        'uclOutputMonth
        '
        Me.uclOutputMonth.GuideData = CType(Nothing,Zai.Fw.Data.ZaiShiwakeMaisuData())
        Me.uclOutputMonth.Location = New System.Drawing.Point(133, 4)
        Me.uclOutputMonth.Modified = false
        Me.uclOutputMonth.Name = "uclOutputMonth"
        Me.uclOutputMonth.Size = New System.Drawing.Size(24, 20)
        Me.uclOutputMonth.TabIndex = 1
        Me.uclOutputMonth.Value = Nothing
        '
        'lblOutputMonth
        '
        Me.lblOutputMonth.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237,Byte),Integer), CType(CType(242,Byte),Integer), CType(CType(242,Byte),Integer))
        Me.lblOutputMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblOutputMonth.Location = New System.Drawing.Point(161, 6)
        Me.lblOutputMonth.Name = "lblOutputMonth"
        Me.lblOutputMonth.Size = New System.Drawing.Size(24, 16)
        Me.lblOutputMonth.TabIndex = 2
        Me.lblOutputMonth.Text = "月"
        '
        'uclOutputMonthColon
        '
        Me.uclOutputMonthColon.BackColor = System.Drawing.Color.FromArgb(CType(CType(237,Byte),Integer), CType(CType(242,Byte),Integer), CType(CType(242,Byte),Integer))
        Me.uclOutputMonthColon.Location = New System.Drawing.Point(4, 3)
        Me.uclOutputMonthColon.Name = "uclOutputMonthColon"
        Me.uclOutputMonthColon.Size = New System.Drawing.Size(125, 24)
        Me.uclOutputMonthColon.TabIndex = 0
        Me.uclOutputMonthColon.TabStop = false
        Me.uclOutputMonthColon.Text = "出力月"
        '
        'lblExcelHelp
        '
        Me.lblExcelHelp.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblExcelHelp.Location = New System.Drawing.Point(6, 245)
        Me.lblExcelHelp.Name = "lblExcelHelp"
        Me.lblExcelHelp.Size = New System.Drawing.Size(504, 36)
        Me.lblExcelHelp.TabIndex = 10000
        Me.lblExcelHelp.TabStop = true
        Me.lblExcelHelp.Text = "ローカルベンチマークを使用するには、エクセルのマクロを有効にする必要があります。" &
    ChrW(13) & ChrW(10) & "有効にする方法についてはこちらをクリックし、表示されるヘルプをご確認ください。"
        '
        'frmZaiKbLocalBenchmarkOutput
        '
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.lblExcelHelp)
        Me.Controls.Add(Me.pnlOutputMonth)
        Me.Controls.Add(Me.pnlKessanShiwake)
        Me.Etc1Caption = "部数"
        Me.Etc1Visible = true
        Me.GroupCode = New String() {"KbLocalBenchmark"}
        Me.HikaeVisible = false
        Me.JimushoHikaeVisible = false
        Me.JumenVisible = false
        Me.Name = "frmZaiKbLocalBenchmarkOutput"
        Me.OutputOrderDirection = Framework.Report.Engine.frmFwkPrintShijiBase.Direction.Down
        Me.PrintItemVisible = false
        Me.PrintPositionVisible = false
        Me.TeishutsuVisible = false
        Me.Text = "ローカルベンチマーク出力"
        Me.Controls.SetChildIndex(Me.pnlMyNumber, 0)
        Me.Controls.SetChildIndex(Me.pnlKessanShiwake, 0)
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
        Me.Controls.SetChildIndex(Me.lblExcelHelp, 0)
        Me.pnlOutputShurui.ResumeLayout(false)
        Me.pnlPrintShurui.ResumeLayout(false)
        CType(Me.JalnorexGroupBox1,System.ComponentModel.ISupportInitialize).EndInit
        Me.pnlDuplex.ResumeLayout(false)
        Me.JalnorexPanel1.ResumeLayout(false)
        Me.pnlMyNumber.ResumeLayout(false)
        Me.pnlKessanShiwake.ResumeLayout(false)
        Me.pnlKessanShiwake.PerformLayout
        Me.pnlOutputMonth.ResumeLayout(false)
        Me.ResumeLayout(false)

End Sub
    Friend WithEvents pnlKessanShiwake As Framework.UI.JalnorexPanel
    Friend WithEvents optKessanShiwake1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKessanShiwake0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKessanShiwake As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlOutputMonth As Framework.UI.JalnorexPanel
    Friend WithEvents uclOutputMonth As Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents lblOutputMonth As Framework.UI.JalnorexLabel
    Friend WithEvents uclOutputMonthColon As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblExcelHelp As System.Windows.Forms.LinkLabel
End Class
