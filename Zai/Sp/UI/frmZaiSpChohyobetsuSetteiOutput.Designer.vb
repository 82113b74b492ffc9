Partial Class frmZaiSpChohyobetsuSetteiOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents optMishiyoKamokuOutput0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optMishiyoKamokuOutput1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclMishiyoKamokuOutput As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlMishiyoKamokuOutput As Framework.UI.JalnorexPanel

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.optMishiyoKamokuOutput1 = New Framework.UI.JalnorexRadioButton
        Me.optMishiyoKamokuOutput0 = New Framework.UI.JalnorexRadioButton
        Me.uclMishiyoKamokuOutput = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlMishiyoKamokuOutput = New Framework.UI.JalnorexPanel
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        Me.pnlDuplex.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMishiyoKamokuOutput.SuspendLayout()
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
        'optExcel
        '
        Me.optExcel.Name = "optExcel"
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Name = "JalnorexPanel2"
        Me.JalnorexPanel2.TabIndex = 4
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
        'optAutoDuplex
        '
        Me.optAutoDuplex.Name = "optAutoDuplex"
        '
        'optMultiPage
        '
        Me.optMultiPage.Name = "optMultiPage"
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
        Me.pnlPrintShurui.Location = New System.Drawing.Point(5, 488)
        Me.pnlPrintShurui.Name = "pnlPrintShurui"
        Me.pnlPrintShurui.Visible = False
        '
        'optSimplex
        '
        Me.optSimplex.Name = "optSimplex"
        '
        'lblPrint
        '
        Me.lblPrint.Name = "lblPrint"
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Location = New System.Drawing.Point(5, 171)
        Me.JalnorexPanel1.Name = "JalnorexPanel1"
        Me.JalnorexPanel1.TabIndex = 2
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
        'lblOutputColon
        '
        Me.lblOutputColon.Name = "lblOutputColon"
        '
        'JalnorexGroupBox1
        '
        Me.JalnorexGroupBox1.Name = "JalnorexGroupBox1"
        '
        'uclHeader
        '
        Me.uclHeader.IsDisplayBtnTodokede = True
        Me.uclHeader.Name = "uclHeader"
        '
        'optPreview
        '
        Me.optPreview.Name = "optPreview"
        '
        'uclFunction
        '
        Me.uclFunction.Name = "uclFunction"
        Me.uclFunction.SF12KeyText = "全終了"
        '
        'optDirectPrint
        '
        Me.optDirectPrint.Checked = False
        Me.optDirectPrint.Name = "optDirectPrint"
        Me.optDirectPrint.TabStop = False
        '
        'JalnorexStatusBar1
        '
        Me.JalnorexStatusBar1.Name = "JalnorexStatusBar1"
        '
        'btnAllSelect
        '
        Me.btnAllSelect.Location = New System.Drawing.Point(824, 46)
        Me.btnAllSelect.Name = "btnAllSelect"
        '
        'btnAllClear
        '
        Me.btnAllClear.Name = "btnAllClear"
        '
        'optMishiyoKamokuOutput1
        '
        Me.optMishiyoKamokuOutput1.Location = New System.Drawing.Point(240, 3)
        Me.optMishiyoKamokuOutput1.Name = "optMishiyoKamokuOutput1"
        Me.optMishiyoKamokuOutput1.Size = New System.Drawing.Size(104, 20)
        Me.optMishiyoKamokuOutput1.TabIndex = 1
        Me.optMishiyoKamokuOutput1.Text = "出力する"
        '
        'optMishiyoKamokuOutput0
        '
        Me.optMishiyoKamokuOutput0.Checked = True
        Me.optMishiyoKamokuOutput0.Location = New System.Drawing.Point(132, 3)
        Me.optMishiyoKamokuOutput0.Name = "optMishiyoKamokuOutput0"
        Me.optMishiyoKamokuOutput0.Size = New System.Drawing.Size(104, 20)
        Me.optMishiyoKamokuOutput0.TabIndex = 0
        Me.optMishiyoKamokuOutput0.TabStop = True
        Me.optMishiyoKamokuOutput0.Text = "出力しない"
        '
        'uclMishiyoKamokuOutput
        '
        Me.uclMishiyoKamokuOutput.Location = New System.Drawing.Point(4, 5)
        Me.uclMishiyoKamokuOutput.Name = "uclMishiyoKamokuOutput"
        Me.uclMishiyoKamokuOutput.Size = New System.Drawing.Size(125, 16)
        Me.uclMishiyoKamokuOutput.TabIndex = 0
        Me.uclMishiyoKamokuOutput.TabStop = False
        Me.uclMishiyoKamokuOutput.Text = "使用しない科目"
        '
        'pnlMishiyoKamokuOutput
        '
        Me.pnlMishiyoKamokuOutput.Controls.Add(Me.uclMishiyoKamokuOutput)
        Me.pnlMishiyoKamokuOutput.Controls.Add(Me.optMishiyoKamokuOutput0)
        Me.pnlMishiyoKamokuOutput.Controls.Add(Me.optMishiyoKamokuOutput1)
        Me.pnlMishiyoKamokuOutput.Location = New System.Drawing.Point(5, 201)
        Me.pnlMishiyoKamokuOutput.Name = "pnlMishiyoKamokuOutput"
        Me.pnlMishiyoKamokuOutput.Size = New System.Drawing.Size(480, 28)
        Me.pnlMishiyoKamokuOutput.TabIndex = 3
        '
        'frmZaiSpChohyobetsuSetteiOutput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlMishiyoKamokuOutput)
        Me.Etc1Caption = "部数"
        Me.Etc1Visible = True
        Me.GroupCode = New String() {"SpChohyobetsuSettei"}
        Me.HikaeVisible = False
        Me.JimushoHikaeVisible = False
        Me.JumenVisible = False
        Me.Name = "frmZaiSpChohyobetsuSetteiOutput"
        Me.TeishutsuVisible = False
        Me.Text = "帳表別設定一覧表出力"
        Me.Controls.SetChildIndex(Me.pnlMishiyoKamokuOutput, 0)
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
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.pnlDuplex.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMishiyoKamokuOutput.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
