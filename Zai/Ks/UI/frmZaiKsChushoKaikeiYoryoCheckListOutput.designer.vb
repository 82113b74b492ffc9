Partial Class frmZaiKsChushoKaikeiYoryoCheckListOutput
    Inherits Zai.Fw.Report.frmZaiFwPrintShijiBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents pnlNengappi As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents lblTeishutsuNengappi As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtTeishutsuDate As Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2
    Friend WithEvents lblExcelHelp As System.Windows.Forms.LinkLabel

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pnlNengappi = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.txtTeishutsuDate = New Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2()
        Me.lblTeishutsuNengappi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblExcelHelp = New System.Windows.Forms.LinkLabel()
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDuplex.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        Me.pnlMyNumber.SuspendLayout()
        Me.pnlNengappi.SuspendLayout()
        Me.SuspendLayout()
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Size = New System.Drawing.Size(524, 77)
        Me.JalnorexPanel2.TabIndex = 4
        '
        'optPreview
        '
        Me.optPreview.Location = New System.Drawing.Point(311, 3)
        Me.optPreview.Visible = False
        '
        'optExcel
        '
        Me.optExcel.Checked = True
        Me.optExcel.Location = New System.Drawing.Point(142, 3)
        Me.optExcel.TabIndex = 1
        Me.optExcel.TabStop = True
        Me.optExcel.Visible = True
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
        'optPrintOut
        '
        Me.optPrintOut.Checked = False
        Me.optPrintOut.Location = New System.Drawing.Point(231, 3)
        Me.optPrintOut.TabStop = False
        Me.optPrintOut.Visible = False
        '
        'optPdf
        '
        Me.optPdf.Location = New System.Drawing.Point(408, 3)
        Me.optPdf.Visible = False
        '
        'pnlPrintShurui
        '
        Me.pnlPrintShurui.Location = New System.Drawing.Point(8, 528)
        Me.pnlPrintShurui.TabStop = False
        Me.pnlPrintShurui.Visible = False
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Location = New System.Drawing.Point(8, 464)
        Me.pnlDuplex.TabStop = False
        Me.pnlDuplex.Visible = False
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Location = New System.Drawing.Point(8, 496)
        Me.JalnorexPanel1.TabStop = False
        Me.JalnorexPanel1.Visible = False
        '
        'uclFunction
        '
        Me.uclFunction.F10Enabled = False
        Me.uclFunction.F10KeyText = ""
        Me.uclFunction.F7Enabled = False
        Me.uclFunction.F7KeyText = ""
        Me.uclFunction.F8Enabled = False
        Me.uclFunction.F8KeyText = ""
        Me.uclFunction.SF12KeyText = "全終了"
        '
        'uclHeader
        '
        Me.uclHeader.IsDisplayBtnTodokede = True
        '
        'pnlNengappi
        '
        Me.pnlNengappi.Controls.Add(Me.txtTeishutsuDate)
        Me.pnlNengappi.Controls.Add(Me.lblTeishutsuNengappi)
        Me.pnlNengappi.Location = New System.Drawing.Point(6, 177)
        Me.pnlNengappi.Name = "pnlNengappi"
        Me.pnlNengappi.Size = New System.Drawing.Size(360, 30)
        Me.pnlNengappi.TabIndex = 2
        '
        'txtTeishutsuDate
        '
        Me.txtTeishutsuDate.Day = 0
        Me.txtTeishutsuDate.DefaultEra = Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2.DefaultEraSetting.Heisei
        Me.txtTeishutsuDate.DefaultValue = New Date(CType(0, Long))
        Me.txtTeishutsuDate.Era = "平成"
        Me.txtTeishutsuDate.EraNumber = 4
        Me.txtTeishutsuDate.EraRangeDate = New Date(CType(0, Long))
        Me.txtTeishutsuDate.EraSetting = True
        Me.txtTeishutsuDate.Location = New System.Drawing.Point(134, 4)
        Me.txtTeishutsuDate.Month = 0
        Me.txtTeishutsuDate.Name = "txtTeishutsuDate"
        Me.txtTeishutsuDate.Size = New System.Drawing.Size(192, 23)
        Me.txtTeishutsuDate.SpaceDay = True
        Me.txtTeishutsuDate.SpaceEra = True
        Me.txtTeishutsuDate.SpaceMonth = True
        Me.txtTeishutsuDate.SpaceYear = True
        Me.txtTeishutsuDate.TabIndex = 0
        Me.txtTeishutsuDate.Value = New Date(CType(0, Long))
        Me.txtTeishutsuDate.Year = 0
        '
        'lblTeishutsuNengappi
        '
        Me.lblTeishutsuNengappi.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTeishutsuNengappi.JustifyFull = True
        Me.lblTeishutsuNengappi.Location = New System.Drawing.Point(4, 8)
        Me.lblTeishutsuNengappi.Name = "lblTeishutsuNengappi"
        Me.lblTeishutsuNengappi.Size = New System.Drawing.Size(127, 16)
        Me.lblTeishutsuNengappi.TabIndex = 10
        Me.lblTeishutsuNengappi.Text = "提出年月日："
        '
        'lblExcelHelp
        '
        Me.lblExcelHelp.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblExcelHelp.Location = New System.Drawing.Point(7, 219)
        Me.lblExcelHelp.Name = "lblExcelHelp"
        Me.lblExcelHelp.Size = New System.Drawing.Size(561, 36)
        Me.lblExcelHelp.TabIndex = 3
        Me.lblExcelHelp.TabStop = True
        Me.lblExcelHelp.Text = "中小会計要領チェックリストを使用するには、エクセルのマクロを有効にする必要があります。有効にする方法についてはこちらをクリックし、表示されるヘルプをご確認く" & _
    "ださい。"
        '
        'frmZaiKsChushoKaikeiYoryoCheckListOutput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.lblExcelHelp)
        Me.Controls.Add(Me.pnlNengappi)
        Me.Etc1Caption = "部数"
        Me.Etc1Visible = True
        Me.GroupCode = New String() {"KsChushoKaikei"}
        Me.HikaeVisible = False
        Me.JimushoHikaeVisible = False
        Me.JumenVisible = False
        Me.Name = "frmZaiKsChushoKaikeiYoryoCheckListOutput"
        Me.OutputOrderDirection = Jalnorex.Ixvorio.Framework.Report.Engine.frmFwkPrintShijiBase.Direction.Descending
        Me.TeishutsuVisible = False
        Me.Text = "中小会計要領チェックリスト出力"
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
        Me.Controls.SetChildIndex(Me.pnlNengappi, 0)
        Me.Controls.SetChildIndex(Me.lblExcelHelp, 0)
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDuplex.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.pnlMyNumber.ResumeLayout(False)
        Me.pnlNengappi.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
