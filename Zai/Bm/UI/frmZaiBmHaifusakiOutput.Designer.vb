<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiBmHaifusakiOutput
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
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        Me.pnlDuplex.SuspendLayout()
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
        'lblOutputColon
        '
        Me.lblOutputColon.Name = "lblOutputColon"
        '
        'btnAllClear
        '
        Me.btnAllClear.Name = "btnAllClear"
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Name = "JalnorexPanel2"
        '
        'optPreview
        '
        Me.optPreview.Name = "optPreview"
        '
        'JalnorexGroupBox1
        '
        Me.JalnorexGroupBox1.Name = "JalnorexGroupBox1"
        '
        'optExcel
        '
        Me.optExcel.Name = "optExcel"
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
        'optPdf
        '
        Me.optPdf.Name = "optPdf"
        '
        'btnAllSelect
        '
        Me.btnAllSelect.Name = "btnAllSelect"
        '
        'pnlOutputShurui
        '
        Me.pnlOutputShurui.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlOutputShurui.Name = "pnlOutputShurui"
        '
        'uclFunction
        '
        Me.uclFunction.Name = "uclFunction"
        Me.uclFunction.SF10Enabled = False
        Me.uclFunction.SF11Enabled = False
        Me.uclFunction.SF12KeyText = "全終了"
        Me.uclFunction.SF1Enabled = False
        Me.uclFunction.SF2Enabled = False
        Me.uclFunction.SF3Enabled = False
        Me.uclFunction.SF4Enabled = True
        Me.uclFunction.SF5Enabled = False
        Me.uclFunction.SF6Enabled = False
        Me.uclFunction.SF7Enabled = False
        Me.uclFunction.SF8Enabled = False
        Me.uclFunction.SF9Enabled = False
        '
        'pnlPrintShurui
        '
        Me.pnlPrintShurui.Location = New System.Drawing.Point(6, 496)
        Me.pnlPrintShurui.Name = "pnlPrintShurui"
        Me.pnlPrintShurui.Visible = False
        '
        'optSimplex
        '
        Me.optSimplex.Name = "optSimplex"
        '
        'uclHeader
        '
        Me.uclHeader.IsDisplayBtnTodokede = True
        Me.uclHeader.Name = "uclHeader"
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexPanel1.Location = New System.Drawing.Point(5, 176)
        Me.JalnorexPanel1.Name = "JalnorexPanel1"
        '
        'lblPrint
        '
        Me.lblPrint.Name = "lblPrint"
        '
        'lblOutput
        '
        Me.lblOutput.Name = "lblOutput"
        '
        'lblDuplex
        '
        Me.lblDuplex.Name = "lblDuplex"
        '
        'optManualDuplex
        '
        Me.optManualDuplex.Name = "optManualDuplex"
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Location = New System.Drawing.Point(6, 528)
        Me.pnlDuplex.Name = "pnlDuplex"
        Me.pnlDuplex.Visible = False
        '
        'optMultiPage
        '
        Me.optMultiPage.Name = "optMultiPage"
        '
        'lblMultiPage
        '
        Me.lblMultiPage.Name = "lblMultiPage"
        '
        'optSinglePage
        '
        Me.optSinglePage.Name = "optSinglePage"
        '
        'lblDuplexColon
        '
        Me.lblDuplexColon.Name = "lblDuplexColon"
        '
        'lblMultiPageColon
        '
        Me.lblMultiPageColon.Name = "lblMultiPageColon"
        '
        'lblPrintColon
        '
        Me.lblPrintColon.Name = "lblPrintColon"
        '
        'JalnorexStatusBar1
        '
        Me.JalnorexStatusBar1.Name = "JalnorexStatusBar1"
        '
        'optAutoDuplex
        '
        Me.optAutoDuplex.Name = "optAutoDuplex"
        '
        'frmZaiBmHaifusakiOutput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Etc1Caption = "部数"
        Me.Etc1Visible = True
        Me.GroupCode = New String() {"ZaiTest"}
        Me.HikaeVisible = False
        Me.JimushoHikaeVisible = False
        Me.JumenVisible = False
        Me.Name = "frmZaiBmHaifusakiOutput"
        Me.TeishutsuVisible = False
        Me.Text = "部門別配賦先一覧表出力"
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.pnlDuplex.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
