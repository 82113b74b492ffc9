Partial Class frmZaiCfChoseiKamokuOutput

    Private components As System.ComponentModel.IContainer

#Region "Dispose"
    ''' <summary>
    ''' リソースをクリーンアップする
    ''' </summary>
    ''' <param name="disposing">Disposeメソッドが呼ばれた場合は true</param>
    ''' <remarks></remarks>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
#End Region

#Region "初期処理"
    ''' <summary>
    ''' 初期処理を行う
    ''' </summary>
    ''' <remarks></remarks>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JalnorexPanel1.SuspendLayout()
        Me.pnlDuplex.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        Me.pnlOutputShurui.SuspendLayout()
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
        'btnAllSelect
        '
        Me.btnAllSelect.Name = "btnAllSelect"
        '
        'uclFunction
        '
        Me.uclFunction.Name = "uclFunction"
        Me.uclFunction.SF12KeyText = "全終了"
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
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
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
        'optSinglePage
        '
        Me.optSinglePage.Enabled = True
        Me.optSinglePage.Name = "optSinglePage"
        '
        'lblMultiPage
        '
        Me.lblMultiPage.Name = "lblMultiPage"
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlDuplex.Location = New System.Drawing.Point(5, 528)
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
        'optSimplex
        '
        Me.optSimplex.Name = "optSimplex"
        '
        'pnlPrintShurui
        '
        Me.pnlPrintShurui.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlPrintShurui.Location = New System.Drawing.Point(5, 496)
        Me.pnlPrintShurui.Name = "pnlPrintShurui"
        Me.pnlPrintShurui.Visible = False
        '
        'pnlOutputShurui
        '
        Me.pnlOutputShurui.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlOutputShurui.Name = "pnlOutputShurui"
        '
        'optPdf
        '
        Me.optPdf.Name = "optPdf"
        '
        'optPrintOut
        '
        Me.optPrintOut.Checked = False
        Me.optPrintOut.Name = "optPrintOut"
        Me.optPrintOut.TabStop = False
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
        'btnAllClear
        '
        Me.btnAllClear.Name = "btnAllClear"
        '
        'optDirectPrint
        '
        Me.optDirectPrint.Checked = False
        Me.optDirectPrint.Name = "optDirectPrint"
        Me.optDirectPrint.TabStop = False
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Name = "JalnorexPanel2"
        Me.JalnorexPanel2.TabIndex = 3
        '
        'optExcel
        '
        Me.optExcel.Name = "optExcel"
        '
        'optAutoDuplex
        '
        Me.optAutoDuplex.Name = "optAutoDuplex"
        '
        'optPreview
        '
        Me.optPreview.Checked = True
        Me.optPreview.Name = "optPreview"
        Me.optPreview.TabStop = True
        '
        'optMultiPage
        '
        Me.optMultiPage.Name = "optMultiPage"
        '
        'JalnorexStatusBar1
        '
        Me.JalnorexStatusBar1.Name = "JalnorexStatusBar1"
        '
        'frmZaiCfChoseiKamokuOutput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Etc1Caption = "部数"
        Me.Etc1Visible = True
        Me.GroupCode = New String() {"CfChoseiKamoku"}
        Me.HikaeVisible = False
        Me.JimushoHikaeVisible = False
        Me.JumenVisible = False
        Me.Name = "frmZaiCfChoseiKamokuOutput"
        Me.TeishutsuVisible = False
        Me.Text = "調整科目一覧表出力"
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.pnlDuplex.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
