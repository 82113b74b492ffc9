Option Strict On
Option Explicit On
Imports Jalnorex.Ixvorio.Framework.UI

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiBmNinniShukeisakiOutput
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
        Me.JalnorexPanel1.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDuplex.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        Me.pnlOutputShurui.SuspendLayout()
        Me.SuspendLayout()
        '
        'JalnorexFixGuide1
        '
        Me.JalnorexFixGuide1.DockPadding.All = 1
        Me.JalnorexFixGuide1.Name = "JalnorexFixGuide1"
        '
        'JalnorexStatusBar1
        '
        Me.JalnorexStatusBar1.Name = "JalnorexStatusBar1"
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Location = New System.Drawing.Point(5, 176)
        Me.JalnorexPanel1.Name = "JalnorexPanel1"
        '
        'JalnorexGroupBox1
        '
        Me.JalnorexGroupBox1.Name = "JalnorexGroupBox1"
        '
        'optMultiPage
        '
        Me.optMultiPage.Name = "optMultiPage"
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
        'optSinglePage
        '
        Me.optSinglePage.Name = "optSinglePage"
        '
        'lblMultiPage
        '
        Me.lblMultiPage.Name = "lblMultiPage"
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Location = New System.Drawing.Point(8, 512)
        Me.pnlDuplex.Name = "pnlDuplex"
        Me.pnlDuplex.Visible = False
        '
        'optManualDuplex
        '
        Me.optManualDuplex.Name = "optManualDuplex"
        '
        'lblDuplex
        '
        Me.lblDuplex.Name = "lblDuplex"
        '
        'lblOutput
        '
        Me.lblOutput.Name = "lblOutput"
        '
        'lblPrint
        '
        Me.lblPrint.Name = "lblPrint"
        '
        'uclHeader
        '
        Me.uclHeader.IsDisplayBtnTodokede = True
        Me.uclHeader.Name = "uclHeader"
        '
        'uclFunction
        '
        Me.uclFunction.Name = "uclFunction"
        Me.uclFunction.SF12KeyText = "全終了"
        '
        'btnAllSelect
        '
        Me.btnAllSelect.Name = "btnAllSelect"
        '
        'optSimplex
        '
        Me.optSimplex.Name = "optSimplex"
        '
        'pnlPrintShurui
        '
        Me.pnlPrintShurui.Location = New System.Drawing.Point(8, 488)
        Me.pnlPrintShurui.Name = "pnlPrintShurui"
        Me.pnlPrintShurui.Visible = False
        '
        'pnlOutputShurui
        '
        Me.pnlOutputShurui.Name = "pnlOutputShurui"
        '
        'optPdf
        '
        Me.optPdf.Name = "optPdf"
        '
        'optPrintOut
        '
        Me.optPrintOut.Name = "optPrintOut"
        '
        'btnAllClear
        '
        Me.btnAllClear.Name = "btnAllClear"
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Name = "JalnorexPanel2"
        '
        'optFormPrint
        '
        Me.optFormPrint.Checked = True
        Me.optFormPrint.Name = "optFormPrint"
        Me.optFormPrint.TabStop = True
        '
        'optDirectPrintA3
        '
        Me.optDirectPrintA3.Name = "optDirectPrintA3"
        '
        'optDirectPrint
        '
        Me.optDirectPrint.Checked = False
        Me.optDirectPrint.Name = "optDirectPrint"
        Me.optDirectPrint.TabStop = False
        '
        'optAutoDuplex
        '
        Me.optAutoDuplex.Name = "optAutoDuplex"
        '
        'optExcel
        '
        Me.optExcel.Name = "optExcel"
        '
        'optPreview
        '
        Me.optPreview.Name = "optPreview"
        '
        'frmZaiBmNinniShukeisakiOutput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Etc1Caption = "部数"
        Me.Etc1Visible = True
        Me.GroupCode = New String() {"ZaiTest"}
        Me.HikaeVisible = False
        Me.JimushoHikaeVisible = False
        Me.JumenVisible = False
        Me.Name = "frmZaiBmNinniShukeisakiOutput"
        Me.TeishutsuVisible = False
        Me.Text = "部門別任意集計先一覧表出力"
        Me.JalnorexPanel1.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDuplex.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
