Partial Class frmZaiCfKamokuOutput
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

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDuplex.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'JalnorexFixGuide1
        '
        Me.JalnorexFixGuide1.DockPadding.All = 1
        Me.JalnorexFixGuide1.FixGuideString = ""
        Me.JalnorexFixGuide1.Location = New System.Drawing.Point(0, 560)
        Me.JalnorexFixGuide1.Name = "JalnorexFixGuide1"
        Me.JalnorexFixGuide1.Size = New System.Drawing.Size(1016, 75)
        Me.JalnorexFixGuide1.TabIndex = 11
        Me.JalnorexFixGuide1.TabStop = False
        Me.JalnorexFixGuide1.UseConfirmArea = False
        '
        'optDirectPrint
        '
        Me.optDirectPrint.Checked = False
        Me.optDirectPrint.Name = "optDirectPrint"
        Me.optDirectPrint.TabStop = False
        '
        'optDirectPrintA3
        '
        Me.optDirectPrintA3.Name = "optDirectPrintA3"
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Name = "JalnorexPanel2"
        Me.JalnorexPanel2.Size = New System.Drawing.Size(524, 64)
        Me.JalnorexPanel2.TabIndex = 3
        '
        'btnAllClear
        '
        Me.btnAllClear.Name = "btnAllClear"
        Me.btnAllClear.TabIndex = 5
        '
        'optFormPrint
        '
        Me.optFormPrint.Checked = True
        Me.optFormPrint.Name = "optFormPrint"
        Me.optFormPrint.TabStop = True
        '
        'optPrintOut
        '
        Me.optPrintOut.Name = "optPrintOut"
        '
        'JalnorexStatusBar1
        '
        Me.JalnorexStatusBar1.Name = "JalnorexStatusBar1"
        '
        'optPdf
        '
        Me.optPdf.Name = "optPdf"
        '
        'pnlOutputShurui
        '
        Me.pnlOutputShurui.Name = "pnlOutputShurui"
        '
        'pnlPrintShurui
        '
        Me.pnlPrintShurui.Location = New System.Drawing.Point(5, 496)
        Me.pnlPrintShurui.Name = "pnlPrintShurui"
        Me.pnlPrintShurui.Visible = False
        '
        'optSimplex
        '
        Me.optSimplex.Name = "optSimplex"
        '
        'optAutoDuplex
        '
        Me.optAutoDuplex.Name = "optAutoDuplex"
        '
        'optMultiPage
        '
        Me.optMultiPage.Enabled = True
        Me.optMultiPage.Name = "optMultiPage"
        '
        'lblPrint
        '
        Me.lblPrint.Name = "lblPrint"
        '
        'optExcel
        '
        Me.optExcel.Name = "optExcel"
        '
        'lblOutput
        '
        Me.lblOutput.Name = "lblOutput"
        '
        'btnAllSelect
        '
        Me.btnAllSelect.Name = "btnAllSelect"
        Me.btnAllSelect.TabIndex = 4
        '
        'lblDuplex
        '
        Me.lblDuplex.Name = "lblDuplex"
        '
        'JalnorexGroupBox1
        '
        Me.JalnorexGroupBox1.Name = "JalnorexGroupBox1"
        '
        'uclFunction
        '
        Me.uclFunction.Name = "uclFunction"
        Me.uclFunction.SF12KeyText = "全終了"
        '
        'optManualDuplex
        '
        Me.optManualDuplex.Name = "optManualDuplex"
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Location = New System.Drawing.Point(5, 528)
        Me.pnlDuplex.Name = "pnlDuplex"
        Me.pnlDuplex.Visible = False
        '
        'uclHeader
        '
        Me.uclHeader.IsDisplayBtnTodokede = True
        Me.uclHeader.Name = "uclHeader"
        '
        'lblMultiPage
        '
        Me.lblMultiPage.Name = "lblMultiPage"
        '
        'optSinglePage
        '
        Me.optSinglePage.Enabled = True
        Me.optSinglePage.Name = "optSinglePage"
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Location = New System.Drawing.Point(5, 176)
        Me.JalnorexPanel1.Name = "JalnorexPanel1"
        Me.JalnorexPanel1.TabIndex = 2
        '
        'lblOutputColon
        '
        Me.lblOutputColon.Name = "lblOutputColon"
        '
        'lblPrintColon
        '
        Me.lblPrintColon.Name = "lblPrintColon"
        '
        'lblMultiPageColon
        '
        Me.lblMultiPageColon.Name = "lblMultiPageColon"
        '
        'lblDuplexColon
        '
        Me.lblDuplexColon.Name = "lblDuplexColon"
        '
        'optPreview
        '
        Me.optPreview.Name = "optPreview"
        '
        'frmZaiCfKamokuOutput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Etc1Caption = "部数"
        Me.Etc1Visible = True
        Me.GroupCode = New String() {"CfKamoku"}
        Me.HikaeVisible = False
        Me.JimushoHikaeVisible = False
        Me.JumenVisible = False
        Me.Name = "frmZaiCfKamokuOutput"
        Me.TeishutsuVisible = False
        Me.Text = "キャッシュ・フロー科目一覧表出力"
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDuplex.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
