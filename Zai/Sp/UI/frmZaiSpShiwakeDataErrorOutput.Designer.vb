Partial Class frmZaiSpShiwakeDataErrorOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents pnlJisshiUserName As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents pnlJisshiDay As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optUserNameOutput1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optUserNameOutput0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optJisshiOutput1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optJisshiOutput0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclJisshiUserName As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclJisshiDay As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pnlJisshiUserName = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optUserNameOutput1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optUserNameOutput0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclJisshiUserName = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlJisshiDay = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optJisshiOutput1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optJisshiOutput0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclJisshiDay = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.JalnorexPanel1.SuspendLayout()
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDuplex.SuspendLayout()
        Me.pnlJisshiUserName.SuspendLayout()
        Me.pnlJisshiDay.SuspendLayout()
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
        'optMultiPage
        '
        Me.optMultiPage.Name = "optMultiPage"
        '
        'optPreview
        '
        Me.optPreview.Name = "optPreview"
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
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Location = New System.Drawing.Point(5, 174)
        Me.JalnorexPanel1.Name = "JalnorexPanel1"
        Me.JalnorexPanel1.TabIndex = 2
        '
        'optPrintOut
        '
        Me.optPrintOut.Name = "optPrintOut"
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Name = "JalnorexPanel2"
        Me.JalnorexPanel2.Size = New System.Drawing.Size(524, 92)
        Me.JalnorexPanel2.TabIndex = 6
        '
        'JalnorexStatusBar1
        '
        Me.JalnorexStatusBar1.Name = "JalnorexStatusBar1"
        '
        'btnAllClear
        '
        Me.btnAllClear.Name = "btnAllClear"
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
        'uclHeader
        '
        Me.uclHeader.IsDisplayBtnTodokede = True
        Me.uclHeader.Name = "uclHeader"
        '
        'optSimplex
        '
        Me.optSimplex.Name = "optSimplex"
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
        'lblPrint
        '
        Me.lblPrint.Name = "lblPrint"
        '
        'lblOutput
        '
        Me.lblOutput.Name = "lblOutput"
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
        'JalnorexGroupBox1
        '
        Me.JalnorexGroupBox1.Name = "JalnorexGroupBox1"
        '
        'optAutoDuplex
        '
        Me.optAutoDuplex.Name = "optAutoDuplex"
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
        Me.pnlDuplex.Location = New System.Drawing.Point(5, 520)
        Me.pnlDuplex.Name = "pnlDuplex"
        Me.pnlDuplex.Visible = False
        '
        'lblDuplex
        '
        Me.lblDuplex.Name = "lblDuplex"
        '
        'optManualDuplex
        '
        Me.optManualDuplex.Name = "optManualDuplex"
        '
        'pnlJisshiUserName
        '
        Me.pnlJisshiUserName.Controls.Add(Me.optUserNameOutput1)
        Me.pnlJisshiUserName.Controls.Add(Me.optUserNameOutput0)
        Me.pnlJisshiUserName.Controls.Add(Me.uclJisshiUserName)
        Me.pnlJisshiUserName.Location = New System.Drawing.Point(5, 206)
        Me.pnlJisshiUserName.Name = "pnlJisshiUserName"
        Me.pnlJisshiUserName.Size = New System.Drawing.Size(480, 28)
        Me.pnlJisshiUserName.TabIndex = 4
        '
        'optUserNameOutput1
        '
        Me.optUserNameOutput1.Location = New System.Drawing.Point(216, 3)
        Me.optUserNameOutput1.Name = "optUserNameOutput1"
        Me.optUserNameOutput1.Size = New System.Drawing.Size(104, 21)
        Me.optUserNameOutput1.TabIndex = 1
        Me.optUserNameOutput1.Text = "出力しない"
        '
        'optUserNameOutput0
        '
        Me.optUserNameOutput0.Checked = True
        Me.optUserNameOutput0.Location = New System.Drawing.Point(132, 3)
        Me.optUserNameOutput0.Name = "optUserNameOutput0"
        Me.optUserNameOutput0.Size = New System.Drawing.Size(92, 21)
        Me.optUserNameOutput0.TabIndex = 0
        Me.optUserNameOutput0.TabStop = True
        Me.optUserNameOutput0.Text = "出力する"
        '
        'uclJisshiUserName
        '
        Me.uclJisshiUserName.Location = New System.Drawing.Point(4, 5)
        Me.uclJisshiUserName.Name = "uclJisshiUserName"
        Me.uclJisshiUserName.Size = New System.Drawing.Size(125, 19)
        Me.uclJisshiUserName.TabIndex = 0
        Me.uclJisshiUserName.TabStop = False
        Me.uclJisshiUserName.Text = "実施ユーザー名"
        '
        'pnlJisshiDay
        '
        Me.pnlJisshiDay.Controls.Add(Me.optJisshiOutput1)
        Me.pnlJisshiDay.Controls.Add(Me.optJisshiOutput0)
        Me.pnlJisshiDay.Controls.Add(Me.uclJisshiDay)
        Me.pnlJisshiDay.Location = New System.Drawing.Point(5, 238)
        Me.pnlJisshiDay.Name = "pnlJisshiDay"
        Me.pnlJisshiDay.Size = New System.Drawing.Size(480, 28)
        Me.pnlJisshiDay.TabIndex = 5
        '
        'optJisshiOutput1
        '
        Me.optJisshiOutput1.Location = New System.Drawing.Point(216, 3)
        Me.optJisshiOutput1.Name = "optJisshiOutput1"
        Me.optJisshiOutput1.Size = New System.Drawing.Size(104, 21)
        Me.optJisshiOutput1.TabIndex = 1
        Me.optJisshiOutput1.Text = "出力しない"
        '
        'optJisshiOutput0
        '
        Me.optJisshiOutput0.Checked = True
        Me.optJisshiOutput0.Location = New System.Drawing.Point(132, 3)
        Me.optJisshiOutput0.Name = "optJisshiOutput0"
        Me.optJisshiOutput0.Size = New System.Drawing.Size(92, 21)
        Me.optJisshiOutput0.TabIndex = 0
        Me.optJisshiOutput0.TabStop = True
        Me.optJisshiOutput0.Text = "出力する"
        '
        'uclJisshiDay
        '
        Me.uclJisshiDay.Location = New System.Drawing.Point(4, 5)
        Me.uclJisshiDay.Name = "uclJisshiDay"
        Me.uclJisshiDay.Size = New System.Drawing.Size(125, 19)
        Me.uclJisshiDay.TabIndex = 0
        Me.uclJisshiDay.TabStop = False
        Me.uclJisshiDay.Text = "実施日時"
        '
        'frmZaiSpShiwakeDataErrorOutput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlJisshiDay)
        Me.Controls.Add(Me.pnlJisshiUserName)
        Me.Etc1Caption = "部数"
        Me.Etc1Visible = True
        Me.GroupCode = New String() {"SpShiwakeDataError"}
        Me.HikaeVisible = False
        Me.JimushoHikaeVisible = False
        Me.JumenVisible = False
        Me.Name = "frmZaiSpShiwakeDataErrorOutput"
        Me.TeishutsuVisible = False
        Me.Text = "仕訳データエラー一覧出力"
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
        Me.Controls.SetChildIndex(Me.pnlJisshiUserName, 0)
        Me.Controls.SetChildIndex(Me.pnlJisshiDay, 0)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDuplex.ResumeLayout(False)
        Me.pnlJisshiUserName.ResumeLayout(False)
        Me.pnlJisshiDay.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
