<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiGtYoyakuRenzokuOutput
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

    Friend WithEvents pnlOutputMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents lblMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclMonth As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents uclOutputMonth As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblMonth_appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor()
        Me.uclOutputMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.pnlOutputShurui.SuspendLayout
        Me.pnlPrintShurui.SuspendLayout
        CType(Me.JalnorexGroupBox1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.pnlDuplex.SuspendLayout
        Me.JalnorexPanel1.SuspendLayout
        Me.pnlMyNumber.SuspendLayout
        Me.pnlOutputMonth.SuspendLayout
        Me.SuspendLayout
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.JalnorexPanel2.TabIndex = 4
        '
        'optPreview
        '
        Me.optPreview.Visible = false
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
        'optPdf
        '
        Me.optPdf.Visible = false
        '
        'pnlPrintShurui
        '
        Me.pnlPrintShurui.Location = New System.Drawing.Point(5, 496)
        Me.pnlPrintShurui.Visible = false
        '
        'JalnorexGroupBox1
        '
        appearance1.ForeColor = System.Drawing.Color.Blue
        Me.JalnorexGroupBox1.HeaderAppearance = appearance1
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Location = New System.Drawing.Point(5, 528)
        Me.pnlDuplex.Visible = false
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Location = New System.Drawing.Point(5, 176)
        Me.JalnorexPanel1.TabIndex = 2
        '
        'uclFunction
        '
        Me.uclFunction.F6KeyText = "印刷予約登録訂正"
        Me.uclFunction.SF12KeyText = "全終了"
        '
        'uclHeader
        '
        Me.uclHeader.IsDisplayBtnTodokede = true
        '
        'lblMonth
        '
        lblMonth_appearance1.TextVAlignAsString = "Middle"
        Me.lblMonth.Appearance = lblMonth_appearance1
        Me.lblMonth.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237,Byte),Integer), CType(CType(242,Byte),Integer), CType(CType(242,Byte),Integer))
        Me.lblMonth.Location = New System.Drawing.Point(162, 3)
        Me.lblMonth.Name = "lblMonth"
        Me.lblMonth.Size = New System.Drawing.Size(20, 24)
        Me.lblMonth.TabIndex = 3
        Me.lblMonth.Text = "月"
        '
        'uclMonth
        '
        Me.uclMonth.GuideData = Nothing
        Me.uclMonth.Location = New System.Drawing.Point(132, 3)
        Me.uclMonth.Modified = false
        Me.uclMonth.Name = "uclMonth"
        Me.uclMonth.Size = New System.Drawing.Size(24, 20)
        Me.uclMonth.TabIndex = 0
        Me.uclMonth.Value = Nothing
        '
        'uclOutputMonth
        '
        Me.uclOutputMonth.BackColor = System.Drawing.Color.FromArgb(CType(CType(237,Byte),Integer), CType(CType(242,Byte),Integer), CType(CType(242,Byte),Integer))
        Me.uclOutputMonth.Location = New System.Drawing.Point(4, 3)
        Me.uclOutputMonth.Name = "uclOutputMonth"
        Me.uclOutputMonth.Size = New System.Drawing.Size(125, 24)
        Me.uclOutputMonth.TabIndex = 0
        Me.uclOutputMonth.TabStop = false
        Me.uclOutputMonth.Text = "出力月"
        '
        'pnlOutputMonth
        '
        Me.pnlOutputMonth.BackColor = System.Drawing.Color.FromArgb(CType(CType(237,Byte),Integer), CType(CType(242,Byte),Integer), CType(CType(242,Byte),Integer))
        Me.pnlOutputMonth.Controls.Add(Me.lblMonth)
        Me.pnlOutputMonth.Controls.Add(Me.uclMonth)
        Me.pnlOutputMonth.Controls.Add(Me.uclOutputMonth)
        Me.pnlOutputMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.pnlOutputMonth.Location = New System.Drawing.Point(5, 210)
        Me.pnlOutputMonth.Name = "pnlOutputMonth"
        Me.pnlOutputMonth.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputMonth.TabIndex = 3
        '
        'frmZaiGtYoyakuRenzokuOutput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlOutputMonth)
        Me.Etc1Caption = "部数"
        Me.Etc1Visible = true
        Me.HikaeVisible = false
        Me.IsDummyProgressbar = false
        Me.isMultiThreadPrint = false
        Me.JimushoHikaeVisible = false
        Me.JumenVisible = false
        Me.Name = "frmZaiGtYoyakuRenzokuOutput"
        Me.OutputOrderDirection = Jalnorex.Ixvorio.Framework.Report.Engine.frmFwkPrintShijiBase.Direction.Vertical
        Me.TeishutsuVisible = false
        Me.Text = "予約資料連続印刷"
        Me.Controls.SetChildIndex(Me.pnlMyNumber, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputMonth, 0)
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
        Me.pnlOutputShurui.ResumeLayout(false)
        Me.pnlPrintShurui.ResumeLayout(false)
        CType(Me.JalnorexGroupBox1,System.ComponentModel.ISupportInitialize).EndInit
        Me.pnlDuplex.ResumeLayout(false)
        Me.JalnorexPanel1.ResumeLayout(false)
        Me.pnlMyNumber.ResumeLayout(false)
        Me.pnlOutputMonth.ResumeLayout(false)
        Me.ResumeLayout(false)

End Sub
End Class
