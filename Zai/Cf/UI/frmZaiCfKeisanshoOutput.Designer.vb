Partial Class frmZaiCfKeisanshoOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

    'フォームがコンポーネントのクリーンアップを実行する場合にコード をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend dgdReportListSheet As FrameWork.UI.JalnorexSheet
    Friend dgdReportListBook As GrapeCity.Win.ElTabelle.WorkBook

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Private WithEvents pnlKingakuTanni As FrameWork.UI.JalnorexPanel
    Private WithEvents optKingakuTanni0 As FrameWork.UI.JalnorexRadioButton
    Private WithEvents optKingakuTanni1 As FrameWork.UI.JalnorexRadioButton
    Private WithEvents uclKingakuTanni As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiCfKeisanshoOutput))
        Me.dgdReportListSheet = New FrameWork.UI.JalnorexSheet()
        Me.dgdReportListBook = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.pnlKingakuTanni = New FrameWork.UI.JalnorexPanel()
        Me.optKingakuTanni1 = New FrameWork.UI.JalnorexRadioButton()
        Me.optKingakuTanni0 = New FrameWork.UI.JalnorexRadioButton()
        Me.uclKingakuTanni = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDuplex.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        Me.pnlMyNumber.SuspendLayout()
        CType(Me.dgdReportListSheet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdReportListBook.SuspendLayout()
        Me.pnlKingakuTanni.SuspendLayout()
        Me.SuspendLayout()
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Size = New System.Drawing.Size(524, 464)
        Me.JalnorexPanel2.TabIndex = 4
        '
        'optExcel
        '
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
        'pnlPrintShurui
        '
        Me.pnlPrintShurui.Location = New System.Drawing.Point(8, 488)
        Me.pnlPrintShurui.Visible = False
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Location = New System.Drawing.Point(8, 512)
        Me.pnlDuplex.Visible = False
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Location = New System.Drawing.Point(6, 176)
        Me.JalnorexPanel1.TabIndex = 2
        '
        'uclFunction
        '
        Me.uclFunction.SF12KeyText = "全終了"
        '
        'uclHeader
        '
        Me.uclHeader.IsDisplayBtnTodokede = True
        '
        'dgdReportListSheet
        '
        Me.dgdReportListSheet.AlterLineColor = True
        Me.dgdReportListSheet.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.dgdReportListSheet.Data = CType(resources.GetObject("dgdReportListSheet.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.dgdReportListSheet.EvenBackColor = System.Drawing.Color.WhiteSmoke
        Me.dgdReportListSheet.HoldBackColor = System.Drawing.Color.Empty
        Me.dgdReportListSheet.HoldForeColor = System.Drawing.Color.Empty
        Me.dgdReportListSheet.LastEnter = FrameWork.UI.JalnorexSheet.LastCellEnter.RIGHTMOST_COLUMN
        Me.dgdReportListSheet.Location = New System.Drawing.Point(2, 2)
        Me.dgdReportListSheet.Name = "dgdReportListSheet"
        Me.dgdReportListSheet.Size = New System.Drawing.Size(347, 478)
        Me.dgdReportListSheet.TabIndex = 0
        '
        'dgdReportListBook
        '
        Me.dgdReportListBook.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdReportListBook.AutoSize = True
        Me.dgdReportListBook.Controls.Add(Me.dgdReportListSheet)
        Me.dgdReportListBook.Location = New System.Drawing.Point(156, 2)
        Me.dgdReportListBook.Name = "dgdReportListBook"
        Me.dgdReportListBook.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdReportListBook.ShowTabs = False
        Me.dgdReportListBook.Size = New System.Drawing.Size(368, 482)
        Me.dgdReportListBook.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdReportListBook.TabIndex = 0
        '
        'pnlKingakuTanni
        '
        Me.pnlKingakuTanni.Controls.Add(Me.optKingakuTanni1)
        Me.pnlKingakuTanni.Controls.Add(Me.optKingakuTanni0)
        Me.pnlKingakuTanni.Controls.Add(Me.uclKingakuTanni)
        Me.pnlKingakuTanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlKingakuTanni.Location = New System.Drawing.Point(6, 210)
        Me.pnlKingakuTanni.Name = "pnlKingakuTanni"
        Me.pnlKingakuTanni.Size = New System.Drawing.Size(480, 28)
        Me.pnlKingakuTanni.TabIndex = 3
        '
        'optKingakuTanni1
        '
        Me.optKingakuTanni1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKingakuTanni1.Location = New System.Drawing.Point(216, 3)
        Me.optKingakuTanni1.Name = "optKingakuTanni1"
        Me.optKingakuTanni1.Size = New System.Drawing.Size(56, 24)
        Me.optKingakuTanni1.TabIndex = 2
        Me.optKingakuTanni1.Text = "千円"
        '
        'optKingakuTanni0
        '
        Me.optKingakuTanni0.Checked = True
        Me.optKingakuTanni0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKingakuTanni0.Location = New System.Drawing.Point(132, 3)
        Me.optKingakuTanni0.Name = "optKingakuTanni0"
        Me.optKingakuTanni0.Size = New System.Drawing.Size(56, 24)
        Me.optKingakuTanni0.TabIndex = 1
        Me.optKingakuTanni0.TabStop = True
        Me.optKingakuTanni0.Text = "円"
        '
        'uclKingakuTanni
        '
        Me.uclKingakuTanni.Location = New System.Drawing.Point(4, 3)
        Me.uclKingakuTanni.Name = "uclKingakuTanni"
        Me.uclKingakuTanni.Size = New System.Drawing.Size(125, 24)
        Me.uclKingakuTanni.TabIndex = 0
        Me.uclKingakuTanni.TabStop = False
        Me.uclKingakuTanni.Text = "金額単位"
        '
        'frmZaiCfKeisanshoOutput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlKingakuTanni)
        Me.Etc1Caption = "部数"
        Me.Etc1Visible = True
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupCode = New String() {"CfKeisansho"}
        Me.HikaeVisible = False
        Me.JimushoHikaeVisible = False
        Me.JumenVisible = False
        Me.Name = "frmZaiCfKeisanshoOutput"
        Me.OutputOrderDirection = FrameWork.Report.Engine.frmFwkPrintShijiBase.Direction.Horizontal
        Me.SubModeUseExclusionUserID = True
        Me.TeishutsuVisible = False
        Me.Text = "キャッシュ・フロー計算書出力"
        Me.UseExclusion = True
        Me.Controls.SetChildIndex(Me.pnlMyNumber, 0)
        Me.Controls.SetChildIndex(Me.pnlKingakuTanni, 0)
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
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDuplex.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.pnlMyNumber.ResumeLayout(False)
        CType(Me.dgdReportListSheet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdReportListBook.ResumeLayout(False)
        Me.pnlKingakuTanni.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
