Partial Class frmZaiMsKanjoKamokuOutput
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

    Friend WithEvents optOutputStyle1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputStyle0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlOutputStyle As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents uclOutputStyle As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.optOutputStyle1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optOutputStyle0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlOutputStyle = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclOutputStyle = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.JalnorexPanel1.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlDuplex.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOutputStyle.SuspendLayout()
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
        'optSimplex
        '
        Me.optSimplex.Name = "optSimplex"
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Location = New System.Drawing.Point(5, 176)
        Me.JalnorexPanel1.Name = "JalnorexPanel1"
        '
        'pnlPrintShurui
        '
        Me.pnlPrintShurui.Location = New System.Drawing.Point(5, 488)
        Me.pnlPrintShurui.Name = "pnlPrintShurui"
        Me.pnlPrintShurui.Visible = False
        '
        'pnlOutputShurui
        '
        Me.pnlOutputShurui.Name = "pnlOutputShurui"
        '
        'uclHeader
        '
        Me.uclHeader.IsDisplayBtnTodokede = True
        Me.uclHeader.Name = "uclHeader"
        '
        'optPdf
        '
        Me.optPdf.Name = "optPdf"
        '
        'optPrintOut
        '
        Me.optPrintOut.Name = "optPrintOut"
        '
        'uclFunction
        '
        Me.uclFunction.Name = "uclFunction"
        Me.uclFunction.SF12KeyText = "全終了"
        '
        'optFormPrint
        '
        Me.optFormPrint.Checked = True
        Me.optFormPrint.Name = "optFormPrint"
        Me.optFormPrint.TabStop = True
        '
        'lblOutput
        '
        Me.lblOutput.Name = "lblOutput"
        '
        'btnAllSelect
        '
        Me.btnAllSelect.Name = "btnAllSelect"
        '
        'optDirectPrintA3
        '
        Me.optDirectPrintA3.Name = "optDirectPrintA3"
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
        Me.pnlDuplex.Location = New System.Drawing.Point(5, 520)
        Me.pnlDuplex.Name = "pnlDuplex"
        Me.pnlDuplex.Visible = False
        '
        'lblMultiPage
        '
        Me.lblMultiPage.Name = "lblMultiPage"
        '
        'optSinglePage
        '
        Me.optSinglePage.Name = "optSinglePage"
        '
        'optDirectPrint
        '
        Me.optDirectPrint.Checked = False
        Me.optDirectPrint.Name = "optDirectPrint"
        Me.optDirectPrint.TabStop = False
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
        'lblOutputColon
        '
        Me.lblOutputColon.Name = "lblOutputColon"
        '
        'optExcel
        '
        Me.optExcel.Name = "optExcel"
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Name = "JalnorexPanel2"
        '
        'optPreview
        '
        Me.optPreview.Name = "optPreview"
        '
        'btnAllClear
        '
        Me.btnAllClear.Name = "btnAllClear"
        '
        'lblPrint
        '
        Me.lblPrint.Name = "lblPrint"
        '
        'optAutoDuplex
        '
        Me.optAutoDuplex.Name = "optAutoDuplex"
        '
        'optMultiPage
        '
        Me.optMultiPage.Name = "optMultiPage"
        '
        'JalnorexGroupBox1
        '
        Me.JalnorexGroupBox1.Name = "JalnorexGroupBox1"
        '
        'optOutputStyle1
        '
        Me.optOutputStyle1.Location = New System.Drawing.Point(240, 4)
        Me.optOutputStyle1.Name = "optOutputStyle1"
        Me.optOutputStyle1.Size = New System.Drawing.Size(84, 20)
        Me.optOutputStyle1.TabIndex = 3
        Me.optOutputStyle1.Text = "出力する"
        '
        'optOutputStyle0
        '
        Me.optOutputStyle0.Checked = True
        Me.optOutputStyle0.Location = New System.Drawing.Point(132, 4)
        Me.optOutputStyle0.Name = "optOutputStyle0"
        Me.optOutputStyle0.Size = New System.Drawing.Size(96, 20)
        Me.optOutputStyle0.TabIndex = 2
        Me.optOutputStyle0.TabStop = True
        Me.optOutputStyle0.Text = "出力しない"
        '
        'pnlOutputStyle
        '
        Me.pnlOutputStyle.Controls.Add(Me.uclOutputStyle)
        Me.pnlOutputStyle.Controls.Add(Me.optOutputStyle1)
        Me.pnlOutputStyle.Controls.Add(Me.optOutputStyle0)
        Me.pnlOutputStyle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlOutputStyle.Location = New System.Drawing.Point(5, 210)
        Me.pnlOutputStyle.Name = "pnlOutputStyle"
        Me.pnlOutputStyle.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputStyle.TabIndex = 5
        Me.pnlOutputStyle.TabStop = True
        '
        'uclOutputStyle
        '
        Me.uclOutputStyle.Location = New System.Drawing.Point(4, 4)
        Me.uclOutputStyle.Name = "uclOutputStyle"
        Me.uclOutputStyle.Size = New System.Drawing.Size(125, 16)
        Me.uclOutputStyle.TabIndex = 0
        Me.uclOutputStyle.TabStop = False
        Me.uclOutputStyle.Text = "未使用科目"
        '
        'frmZaiMsKanjoKamokuOutput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlOutputStyle)
        Me.Etc1Caption = "部数"
        Me.Etc1Visible = True
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupCode = New String() {"MsKanjoKamoku"}
        Me.HikaeVisible = False
        Me.JimushoHikaeVisible = False
        Me.JumenVisible = False
        Me.Name = "frmZaiMsKanjoKamokuOutput"
        Me.TeishutsuVisible = False
        Me.Text = "勘定科目一覧表出力"
        Me.Controls.SetChildIndex(Me.JalnorexStatusBar1, 0)
        Me.Controls.SetChildIndex(Me.JalnorexPanel1, 0)
        Me.Controls.SetChildIndex(Me.btnAllClear, 0)
        Me.Controls.SetChildIndex(Me.pnlDuplex, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputShurui, 0)
        Me.Controls.SetChildIndex(Me.JalnorexGroupBox1, 0)
        Me.Controls.SetChildIndex(Me.pnlPrintShurui, 0)
        Me.Controls.SetChildIndex(Me.JalnorexPanel2, 0)
        Me.Controls.SetChildIndex(Me.uclHeader, 0)
        Me.Controls.SetChildIndex(Me.uclFunction, 0)
        Me.Controls.SetChildIndex(Me.btnAllSelect, 0)
        Me.Controls.SetChildIndex(Me.JalnorexFixGuide1, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputStyle, 0)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.pnlDuplex.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOutputStyle.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
