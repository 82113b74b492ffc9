<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiMsNenkanYosanOutput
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

Private WithEvents optOutputKbn0 As Framework.UI.JalnorexRadioButton
Private WithEvents optOutputKbn1 As Framework.UI.JalnorexRadioButton
Private WithEvents pnlOutputKbn As Framework.UI.JalnorexPanel
Private WithEvents pnlKingakuTanni As Framework.UI.JalnorexPanel
Friend WithEvents optKingakuTanni0 As Framework.UI.JalnorexRadioButton
Private WithEvents optKingakuTanni1 As Framework.UI.JalnorexRadioButton
Private WithEvents uclOutputKbn As Fw.UI.ZaiFwEqualLayoutWithColon
Private WithEvents uclKingakuTanni As Fw.UI.ZaiFwEqualLayoutWithColon

'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
'Windows フォーム デザイナを使用して変更できます。  
'コード エディタを使って変更しないでください。
<System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponent()
    Me.pnlOutputKbn = New Framework.UI.JalnorexPanel
    Me.optOutputKbn0 = New Framework.UI.JalnorexRadioButton
    Me.optOutputKbn1 = New Framework.UI.JalnorexRadioButton
    Me.uclOutputKbn = New Fw.UI.ZaiFwEqualLayoutWithColon
    Me.pnlKingakuTanni = New Framework.UI.JalnorexPanel
    Me.optKingakuTanni0 = New Framework.UI.JalnorexRadioButton
    Me.optKingakuTanni1 = New Framework.UI.JalnorexRadioButton
    Me.uclKingakuTanni = New Fw.UI.ZaiFwEqualLayoutWithColon
    Me.JalnorexPanel1.SuspendLayout()
    Me.pnlDuplex.SuspendLayout()
    CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.pnlPrintShurui.SuspendLayout()
    Me.pnlOutputShurui.SuspendLayout()
    Me.pnlOutputKbn.SuspendLayout()
    Me.pnlKingakuTanni.SuspendLayout()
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
    'uclFunction
    '
    Me.uclFunction.Name = "uclFunction"
    Me.uclFunction.SF12KeyText = "全終了"
    '
    'JalnorexPanel1
    '
    Me.JalnorexPanel1.Location = New System.Drawing.Point(5, 176)
    Me.JalnorexPanel1.Name = "JalnorexPanel1"
    Me.JalnorexPanel1.TabIndex = 2
    '
    'btnAllSelect
    '
    Me.btnAllSelect.Name = "btnAllSelect"
    '
    'JalnorexStatusBar1
    '
    Me.JalnorexStatusBar1.Name = "JalnorexStatusBar1"
    '
    'JalnorexPanel2
    '
    Me.JalnorexPanel2.Name = "JalnorexPanel2"
    '
    'btnAllClear
    '
    Me.btnAllClear.Name = "btnAllClear"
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
    Me.pnlDuplex.Enabled = False
    Me.pnlDuplex.Location = New System.Drawing.Point(0, 328)
    Me.pnlDuplex.Name = "pnlDuplex"
    Me.pnlDuplex.TabStop = False
    Me.pnlDuplex.Visible = False
    '
    'optManualDuplex
    '
    Me.optManualDuplex.Name = "optManualDuplex"
    '
    'JalnorexGroupBox1
    '
    Me.JalnorexGroupBox1.Name = "JalnorexGroupBox1"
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
    'optSimplex
    '
    Me.optSimplex.Name = "optSimplex"
    '
    'pnlPrintShurui
    '
    Me.pnlPrintShurui.Enabled = False
    Me.pnlPrintShurui.Location = New System.Drawing.Point(0, 360)
    Me.pnlPrintShurui.Name = "pnlPrintShurui"
    Me.pnlPrintShurui.TabStop = False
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
    'optExcel
    '
    Me.optExcel.Enabled = False
    Me.optExcel.Name = "optExcel"
    '
    'uclHeader
    '
    Me.uclHeader.IsDisplayBtnTodokede = True
    Me.uclHeader.Name = "uclHeader"
    '
    'optAutoDuplex
    '
    Me.optAutoDuplex.Name = "optAutoDuplex"
    '
    'optPreview
    '
    Me.optPreview.Name = "optPreview"
    '
    'optMultiPage
    '
    Me.optMultiPage.Name = "optMultiPage"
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
    Me.optOutputKbn0.TabIndex = 0
    Me.optOutputKbn0.TabStop = True
    Me.optOutputKbn0.Text = "当期"
    '
    'optOutputKbn1
    '
    Me.optOutputKbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.optOutputKbn1.Location = New System.Drawing.Point(216, 3)
    Me.optOutputKbn1.Name = "optOutputKbn1"
    Me.optOutputKbn1.Size = New System.Drawing.Size(56, 24)
    Me.optOutputKbn1.TabIndex = 1
    Me.optOutputKbn1.Text = "翌期"
    '
    'uclOutputKbn
    '
    Me.uclOutputKbn.Location = New System.Drawing.Point(4, 3)
    Me.uclOutputKbn.Name = "uclOutputKbn"
    Me.uclOutputKbn.Size = New System.Drawing.Size(125, 24)
    Me.uclOutputKbn.TabIndex = 12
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
    Me.optKingakuTanni0.TabIndex = 0
    Me.optKingakuTanni0.TabStop = True
    Me.optKingakuTanni0.Text = "円"
    '
    'optKingakuTanni1
    '
    Me.optKingakuTanni1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.optKingakuTanni1.Location = New System.Drawing.Point(216, 3)
    Me.optKingakuTanni1.Name = "optKingakuTanni1"
    Me.optKingakuTanni1.Size = New System.Drawing.Size(56, 24)
    Me.optKingakuTanni1.TabIndex = 1
    Me.optKingakuTanni1.Text = "千円"
    '
    'uclKingakuTanni
    '
    Me.uclKingakuTanni.Location = New System.Drawing.Point(4, 3)
    Me.uclKingakuTanni.Name = "uclKingakuTanni"
    Me.uclKingakuTanni.Size = New System.Drawing.Size(125, 24)
    Me.uclKingakuTanni.TabIndex = 13
    Me.uclKingakuTanni.TabStop = False
    Me.uclKingakuTanni.Text = "金額単位"
    '
    'frmZaiMsNenkanYosanOutput
    '
    Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
    Me.ClientSize = New System.Drawing.Size(1016, 696)
    Me.Controls.Add(Me.pnlKingakuTanni)
    Me.Controls.Add(Me.pnlOutputKbn)
    Me.Etc1Caption = "部数"
    Me.Etc1Visible = True
    Me.GroupCode = New String() {"MsYosan"}
    Me.HikaeVisible = False
    Me.IsKoumokuSettei = False
    Me.JimushoHikaeVisible = False
    Me.JumenVisible = False
    Me.Name = "frmZaiMsNenkanYosanOutput"
    Me.TeishutsuVisible = False
    Me.Text = "予算一覧表出力"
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
    Me.Controls.SetChildIndex(Me.pnlKingakuTanni, 0)
    Me.JalnorexPanel1.ResumeLayout(False)
    Me.pnlDuplex.ResumeLayout(False)
    CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.pnlPrintShurui.ResumeLayout(False)
    Me.pnlOutputShurui.ResumeLayout(False)
    Me.pnlOutputKbn.ResumeLayout(False)
    Me.pnlKingakuTanni.ResumeLayout(False)
    Me.ResumeLayout(False)

End Sub

End Class
