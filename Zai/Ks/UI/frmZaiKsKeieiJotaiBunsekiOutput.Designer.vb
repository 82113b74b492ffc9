<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiKsKeieiJotaiBunsekiOutput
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiKsKeieiJotaiBunsekiOutput))
        Dim Lbl_FromShukeiKikan_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Lbl_ToShukeiKikan_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Lbl_FromToShukeiKikan_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.pnlCreateDate = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.txtCreateDate = New Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2
        Me.uclCreateDate = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlShukeiKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.uclToShukeiKikan = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
        Me.uclFromShukeiKikan = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
        Me.lblFromShukeiKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.uclShukeiKikan = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.lblToShukeiKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFromToShukeiKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlKessanShiwake = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optKessanShiwake1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optKessanShiwake0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclKessanShiwake = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlHikakuNendo = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optZenkiZenzenki = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optTokiZenki = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclHikakuNendo = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.lblExcelHelp = New System.Windows.Forms.LinkLabel
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDuplex.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        Me.pnlMyNumber.SuspendLayout()
        Me.pnlCreateDate.SuspendLayout()
        Me.pnlShukeiKikan.SuspendLayout()
        Me.pnlKessanShiwake.SuspendLayout()
        Me.pnlHikakuNendo.SuspendLayout()
        Me.SuspendLayout()
        '
        'JalnorexFixGuide1
        '
        Me.JalnorexFixGuide1.FixGuideString = resources.GetString("JalnorexFixGuide1.FixGuideString")
        Me.JalnorexFixGuide1.TabIndex = 12
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Size = New System.Drawing.Size(524, 62)
        Me.JalnorexPanel2.TabIndex = 6
        '
        'optPreview
        '
        Me.optPreview.Location = New System.Drawing.Point(300, 3)
        Me.optPreview.TabIndex = 2
        Me.optPreview.Visible = False
        '
        'optExcel
        '
        Me.optExcel.Checked = True
        Me.optExcel.Location = New System.Drawing.Point(136, 3)
        Me.optExcel.TabIndex = 0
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
        Me.optPrintOut.Location = New System.Drawing.Point(216, 3)
        Me.optPrintOut.TabIndex = 1
        Me.optPrintOut.TabStop = False
        Me.optPrintOut.Visible = False
        '
        'optPdf
        '
        Me.optPdf.Location = New System.Drawing.Point(416, 3)
        Me.optPdf.TabIndex = 3
        Me.optPdf.Visible = False
        '
        'pnlPrintShurui
        '
        Me.pnlPrintShurui.Location = New System.Drawing.Point(5, 470)
        Me.pnlPrintShurui.TabIndex = 9
        Me.pnlPrintShurui.Visible = False
        '
        'btnAllSelect
        '
        Me.btnAllSelect.TabIndex = 7
        '
        'btnAllClear
        '
        Me.btnAllClear.TabIndex = 8
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Location = New System.Drawing.Point(5, 499)
        Me.pnlDuplex.TabIndex = 10
        Me.pnlDuplex.Visible = False
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Location = New System.Drawing.Point(5, 528)
        Me.JalnorexPanel1.TabIndex = 11
        Me.JalnorexPanel1.Visible = False
        '
        'uclFunction
        '
        Me.uclFunction.F6Enabled = False
        Me.uclFunction.F7Enabled = False
        Me.uclFunction.F7KeyText = ""
        Me.uclFunction.F8Enabled = False
        Me.uclFunction.F8KeyText = ""
        Me.uclFunction.SF12KeyText = "全終了"
        Me.uclFunction.TabIndex = 13
        '
        'uclHeader
        '
        Me.uclHeader.IsDisplayBtnTodokede = True
        Me.uclHeader.TabIndex = 15
        '
        'JalnorexStatusBar1
        '
        Me.JalnorexStatusBar1.TabIndex = 14
        '
        'pnlCreateDate
        '
        Me.pnlCreateDate.Controls.Add(Me.txtCreateDate)
        Me.pnlCreateDate.Controls.Add(Me.uclCreateDate)
        Me.pnlCreateDate.Location = New System.Drawing.Point(5, 284)
        Me.pnlCreateDate.Name = "pnlCreateDate"
        Me.pnlCreateDate.Size = New System.Drawing.Size(336, 30)
        Me.pnlCreateDate.TabIndex = 5
        '
        'txtCreateDate
        '
        Me.txtCreateDate.Day = 0
        Me.txtCreateDate.DefaultEra = Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2.DefaultEraSetting.ToDay
        Me.txtCreateDate.DefaultValue = New Date(CType(0, Long))
        Me.txtCreateDate.Era = "譲位"
        Me.txtCreateDate.EraNumber = 5
        Me.txtCreateDate.EraRangeDate = New Date(CType(0, Long))
        Me.txtCreateDate.EraSetting = True
        Me.txtCreateDate.Location = New System.Drawing.Point(136, 3)
        Me.txtCreateDate.Month = 0
        Me.txtCreateDate.Name = "txtCreateDate"
        Me.txtCreateDate.Size = New System.Drawing.Size(192, 23)
        Me.txtCreateDate.SpaceDay = True
        Me.txtCreateDate.SpaceEra = True
        Me.txtCreateDate.SpaceMonth = True
        Me.txtCreateDate.SpaceYear = True
        Me.txtCreateDate.TabIndex = 0
        Me.txtCreateDate.Value = New Date(CType(0, Long))
        Me.txtCreateDate.Year = 0
        '
        'uclCreateDate
        '
        Me.uclCreateDate.Location = New System.Drawing.Point(4, 6)
        Me.uclCreateDate.Name = "uclCreateDate"
        Me.uclCreateDate.Size = New System.Drawing.Size(125, 20)
        Me.uclCreateDate.TabIndex = 13
        Me.uclCreateDate.TabStop = False
        Me.uclCreateDate.Text = "作成年月日"
        '
        'pnlShukeiKikan
        '
        Me.pnlShukeiKikan.Controls.Add(Me.uclToShukeiKikan)
        Me.pnlShukeiKikan.Controls.Add(Me.uclFromShukeiKikan)
        Me.pnlShukeiKikan.Controls.Add(Me.lblFromShukeiKikan)
        Me.pnlShukeiKikan.Controls.Add(Me.uclShukeiKikan)
        Me.pnlShukeiKikan.Controls.Add(Me.lblToShukeiKikan)
        Me.pnlShukeiKikan.Controls.Add(Me.lblFromToShukeiKikan)
        Me.pnlShukeiKikan.Location = New System.Drawing.Point(5, 212)
        Me.pnlShukeiKikan.Name = "pnlShukeiKikan"
        Me.pnlShukeiKikan.Size = New System.Drawing.Size(332, 30)
        Me.pnlShukeiKikan.TabIndex = 3
        '
        'uclToShukeiKikan
        '
        Me.uclToShukeiKikan.GuideData = Nothing
        Me.uclToShukeiKikan.Location = New System.Drawing.Point(224, 5)
        Me.uclToShukeiKikan.Modified = False
        Me.uclToShukeiKikan.Name = "uclToShukeiKikan"
        Me.uclToShukeiKikan.Size = New System.Drawing.Size(24, 20)
        Me.uclToShukeiKikan.TabIndex = 1
        Me.uclToShukeiKikan.Value = Nothing
        '
        'uclFromShukeiKikan
        '
        Me.uclFromShukeiKikan.GuideData = Nothing
        Me.uclFromShukeiKikan.Location = New System.Drawing.Point(136, 5)
        Me.uclFromShukeiKikan.Modified = False
        Me.uclFromShukeiKikan.Name = "uclFromShukeiKikan"
        Me.uclFromShukeiKikan.Size = New System.Drawing.Size(24, 20)
        Me.uclFromShukeiKikan.TabIndex = 0
        Me.uclFromShukeiKikan.Value = Nothing
        '
        'lblFromShukeiKikan
        '
        Lbl_FromShukeiKikan_Appearance.TextVAlignAsString = "Middle"
        Me.lblFromShukeiKikan.Appearance = Lbl_FromShukeiKikan_Appearance
        Me.lblFromShukeiKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFromShukeiKikan.Location = New System.Drawing.Point(164, 6)
        Me.lblFromShukeiKikan.Name = "lblFromShukeiKikan"
        Me.lblFromShukeiKikan.Size = New System.Drawing.Size(24, 21)
        Me.lblFromShukeiKikan.TabIndex = 2
        Me.lblFromShukeiKikan.Text = "月"
        '
        'uclShukeiKikan
        '
        Me.uclShukeiKikan.Location = New System.Drawing.Point(4, 6)
        Me.uclShukeiKikan.Name = "uclShukeiKikan"
        Me.uclShukeiKikan.Size = New System.Drawing.Size(125, 20)
        Me.uclShukeiKikan.TabIndex = 13
        Me.uclShukeiKikan.TabStop = False
        Me.uclShukeiKikan.Text = "集計期間"
        '
        'lblToShukeiKikan
        '
        Lbl_ToShukeiKikan_Appearance.TextVAlignAsString = "Middle"
        Me.lblToShukeiKikan.Appearance = Lbl_ToShukeiKikan_Appearance
        Me.lblToShukeiKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToShukeiKikan.Location = New System.Drawing.Point(252, 6)
        Me.lblToShukeiKikan.Name = "lblToShukeiKikan"
        Me.lblToShukeiKikan.Size = New System.Drawing.Size(24, 21)
        Me.lblToShukeiKikan.TabIndex = 4
        Me.lblToShukeiKikan.Text = "月"
        '
        'lblFromToShukeiKikan
        '
        Lbl_FromToShukeiKikan_Appearance.TextVAlignAsString = "Middle"
        Me.lblFromToShukeiKikan.Appearance = Lbl_FromToShukeiKikan_Appearance
        Me.lblFromToShukeiKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFromToShukeiKikan.Location = New System.Drawing.Point(190, 6)
        Me.lblFromToShukeiKikan.Name = "lblFromToShukeiKikan"
        Me.lblFromToShukeiKikan.Size = New System.Drawing.Size(24, 21)
        Me.lblFromToShukeiKikan.TabIndex = 3
        Me.lblFromToShukeiKikan.Text = "～"
        '
        'pnlKessanShiwake
        '
        Me.pnlKessanShiwake.Controls.Add(Me.optKessanShiwake1)
        Me.pnlKessanShiwake.Controls.Add(Me.optKessanShiwake0)
        Me.pnlKessanShiwake.Controls.Add(Me.uclKessanShiwake)
        Me.pnlKessanShiwake.Location = New System.Drawing.Point(5, 248)
        Me.pnlKessanShiwake.Name = "pnlKessanShiwake"
        Me.pnlKessanShiwake.Size = New System.Drawing.Size(332, 30)
        Me.pnlKessanShiwake.TabIndex = 4
        '
        'optKessanShiwake1
        '
        Me.optKessanShiwake1.AutoSize = True
        Me.optKessanShiwake1.Location = New System.Drawing.Point(213, 6)
        Me.optKessanShiwake1.Name = "optKessanShiwake1"
        Me.optKessanShiwake1.Size = New System.Drawing.Size(89, 19)
        Me.optKessanShiwake1.TabIndex = 1
        Me.optKessanShiwake1.Text = "含まない"
        Me.optKessanShiwake1.UseVisualStyleBackColor = True
        '
        'optKessanShiwake0
        '
        Me.optKessanShiwake0.AutoSize = True
        Me.optKessanShiwake0.Checked = True
        Me.optKessanShiwake0.Location = New System.Drawing.Point(136, 6)
        Me.optKessanShiwake0.Name = "optKessanShiwake0"
        Me.optKessanShiwake0.Size = New System.Drawing.Size(57, 19)
        Me.optKessanShiwake0.TabIndex = 0
        Me.optKessanShiwake0.TabStop = True
        Me.optKessanShiwake0.Text = "含む"
        Me.optKessanShiwake0.UseVisualStyleBackColor = True
        '
        'uclKessanShiwake
        '
        Me.uclKessanShiwake.Location = New System.Drawing.Point(4, 6)
        Me.uclKessanShiwake.Name = "uclKessanShiwake"
        Me.uclKessanShiwake.Size = New System.Drawing.Size(125, 20)
        Me.uclKessanShiwake.TabIndex = 13
        Me.uclKessanShiwake.TabStop = False
        Me.uclKessanShiwake.Text = "決算仕訳"
        '
        'pnlHikakuNendo
        '
        Me.pnlHikakuNendo.Controls.Add(Me.optZenkiZenzenki)
        Me.pnlHikakuNendo.Controls.Add(Me.optTokiZenki)
        Me.pnlHikakuNendo.Controls.Add(Me.uclHikakuNendo)
        Me.pnlHikakuNendo.Location = New System.Drawing.Point(5, 176)
        Me.pnlHikakuNendo.Name = "pnlHikakuNendo"
        Me.pnlHikakuNendo.Size = New System.Drawing.Size(420, 30)
        Me.pnlHikakuNendo.TabIndex = 2
        '
        'optZenkiZenzenki
        '
        Me.optZenkiZenzenki.AutoSize = True
        Me.optZenkiZenzenki.Location = New System.Drawing.Point(261, 6)
        Me.optZenkiZenzenki.Name = "optZenkiZenzenki"
        Me.optZenkiZenzenki.Size = New System.Drawing.Size(121, 19)
        Me.optZenkiZenzenki.TabIndex = 1
        Me.optZenkiZenzenki.Text = "前期と前々期"
        Me.optZenkiZenzenki.UseVisualStyleBackColor = True
        '
        'optTokiZenki
        '
        Me.optTokiZenki.AutoSize = True
        Me.optTokiZenki.Checked = True
        Me.optTokiZenki.Location = New System.Drawing.Point(136, 6)
        Me.optTokiZenki.Name = "optTokiZenki"
        Me.optTokiZenki.Size = New System.Drawing.Size(105, 19)
        Me.optTokiZenki.TabIndex = 0
        Me.optTokiZenki.TabStop = True
        Me.optTokiZenki.Text = "当期と前期"
        Me.optTokiZenki.UseVisualStyleBackColor = True
        '
        'uclHikakuNendo
        '
        Me.uclHikakuNendo.Location = New System.Drawing.Point(4, 6)
        Me.uclHikakuNendo.Name = "uclHikakuNendo"
        Me.uclHikakuNendo.Size = New System.Drawing.Size(125, 20)
        Me.uclHikakuNendo.TabIndex = 13
        Me.uclHikakuNendo.TabStop = False
        Me.uclHikakuNendo.Text = "比較対象年度"
        '
        'lblExcelHelp
        '
        Me.lblExcelHelp.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblExcelHelp.Location = New System.Drawing.Point(6, 325)
        Me.lblExcelHelp.Name = "lblExcelHelp"
        Me.lblExcelHelp.Size = New System.Drawing.Size(494, 36)
        Me.lblExcelHelp.TabIndex = 16
        Me.lblExcelHelp.TabStop = True
        Me.lblExcelHelp.Text = "経営状態分析表を使用するには、エクセルのマクロを有効にする必要があります。有効にする方法についてはこちらをクリックし、表示されるヘルプをご確認ください。"
        '
        'frmZaiKsKeieiJotaiBunsekiOutput
        '
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.lblExcelHelp)
        Me.Controls.Add(Me.pnlHikakuNendo)
        Me.Controls.Add(Me.pnlKessanShiwake)
        Me.Controls.Add(Me.pnlShukeiKikan)
        Me.Controls.Add(Me.pnlCreateDate)
        Me.Etc1Caption = "部数"
        Me.Etc1Visible = True
        Me.GroupCode = New String() {"KsBunsekihyo"}
        Me.HikaeVisible = False
        Me.JimushoHikaeVisible = False
        Me.JumenVisible = False
        Me.Name = "frmZaiKsKeieiJotaiBunsekiOutput"
        Me.OutputOrderDirection = Jalnorex.Ixvorio.Framework.Report.Engine.frmFwkPrintShijiBase.Direction.DESC
        Me.PrintItemVisible = False
        Me.PrintPositionVisible = False
        Me.TeishutsuVisible = False
        Me.Text = "経営状態分析表エクセル出力"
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
        Me.Controls.SetChildIndex(Me.pnlCreateDate, 0)
        Me.Controls.SetChildIndex(Me.pnlShukeiKikan, 0)
        Me.Controls.SetChildIndex(Me.pnlKessanShiwake, 0)
        Me.Controls.SetChildIndex(Me.pnlHikakuNendo, 0)
        Me.Controls.SetChildIndex(Me.lblExcelHelp, 0)
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDuplex.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.pnlMyNumber.ResumeLayout(False)
        Me.pnlCreateDate.ResumeLayout(False)
        Me.pnlShukeiKikan.ResumeLayout(False)
        Me.pnlKessanShiwake.ResumeLayout(False)
        Me.pnlKessanShiwake.PerformLayout()
        Me.pnlHikakuNendo.ResumeLayout(False)
        Me.pnlHikakuNendo.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlCreateDate As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents uclCreateDate As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlShukeiKikan As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents uclToShukeiKikan As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents uclFromShukeiKikan As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents lblFromShukeiKikan As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclShukeiKikan As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblToShukeiKikan As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFromToShukeiKikan As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents pnlKessanShiwake As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optKessanShiwake1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKessanShiwake0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKessanShiwake As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlHikakuNendo As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optZenkiZenzenki As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optTokiZenki As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclHikakuNendo As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblExcelHelp As System.Windows.Forms.LinkLabel
    Friend WithEvents txtCreateDate As Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2
End Class
