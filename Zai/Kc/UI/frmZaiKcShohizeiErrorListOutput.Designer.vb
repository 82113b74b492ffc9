Partial Class frmZaiKcShohizeiErrorListOutput
Inherits Zai.Fw.Report.frmZaiFwPrintShijiBase

'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    If disposing AndAlso components IsNot Nothing Then
        components.Dispose()
    End If
    MyBase.Dispose(disposing)
End Sub

'Windows フォーム デザイナで必要です。
Private components As System.ComponentModel.IContainer

Friend WithEvents pnlJisshiDay As Framework.UI.JalnorexPanel
Friend WithEvents optJisshiDay1 As Framework.UI.JalnorexRadioButton
Friend WithEvents optJisshiDay0 As Framework.UI.JalnorexRadioButton
Friend WithEvents uclJisshiDay As Fw.UI.ZaiFwEqualLayoutWithColon
Friend WithEvents pnlJisshiUserName As Framework.UI.JalnorexPanel
Friend WithEvents optJisshiUserName1 As Framework.UI.JalnorexRadioButton
Friend WithEvents optJisshiUserName0 As Framework.UI.JalnorexRadioButton
Friend WithEvents uclJisshiUserName As Fw.UI.ZaiFwEqualLayoutWithColon
Friend WithEvents pnlCheckKikan As Framework.UI.JalnorexPanel
Friend WithEvents optCheckKikan1 As Framework.UI.JalnorexRadioButton
Friend WithEvents optCheckKikan0 As Framework.UI.JalnorexRadioButton
Friend WithEvents uclCheckKikan As Fw.UI.ZaiFwEqualLayoutWithColon

'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
'Windows フォーム デザイナを使用して変更できます。  
'コード エディタを使って変更しないでください。
<System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponent()
    Dim _Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Me.pnlJisshiDay = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Me.optJisshiDay1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Me.optJisshiDay0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Me.uclJisshiDay = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Me.pnlJisshiUserName = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Me.optJisshiUserName1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Me.optJisshiUserName0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Me.uclJisshiUserName = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Me.pnlCheckKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Me.optCheckKikan1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Me.optCheckKikan0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Me.uclCheckKikan = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Me.pnlPrintShurui.SuspendLayout()
    Me.pnlDuplex.SuspendLayout()
    Me.JalnorexPanel1.SuspendLayout()
    CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.pnlOutputShurui.SuspendLayout()
    Me.pnlJisshiDay.SuspendLayout()
    Me.pnlJisshiUserName.SuspendLayout()
    Me.pnlCheckKikan.SuspendLayout()
    Me.SuspendLayout()
    '
    'JalnorexFixGuide1
    '
    Me.JalnorexFixGuide1.DockPadding.All = 1
    Me.JalnorexFixGuide1.FixGuideString = "１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２" & _
        "３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４" & _
        "５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７" & _
        "８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２" & _
        "３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２" & _
        "３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２" & _
        "３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２" & _
        "３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２" & _
        "３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２" & _
        "３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０"
    Me.JalnorexFixGuide1.Location = New System.Drawing.Point(0, 560)
    Me.JalnorexFixGuide1.Name = "JalnorexFixGuide1"
    Me.JalnorexFixGuide1.Size = New System.Drawing.Size(1016, 75)
    Me.JalnorexFixGuide1.TabIndex = 11
    Me.JalnorexFixGuide1.TabStop = False
    Me.JalnorexFixGuide1.UseConfirmArea = False
    '
    'lblDuplexColon
    '
    Me.lblDuplexColon.Name = "lblDuplexColon"
    '
    'pnlPrintShurui
    '
    Me.pnlPrintShurui.Location = New System.Drawing.Point(5, 488)
    Me.pnlPrintShurui.Name = "pnlPrintShurui"
    Me.pnlPrintShurui.Visible = False
    '
    'optAutoDuplex
    '
    Me.optAutoDuplex.Name = "optAutoDuplex"
    '
    'optSimplex
    '
    Me.optSimplex.Name = "optSimplex"
    '
    'optMultiPage
    '
    Me.optMultiPage.Enabled = True
    Me.optMultiPage.Name = "optMultiPage"
    Me.optMultiPage.TabIndex = 2
    '
    'optPdf
    '
    Me.optPdf.Name = "optPdf"
    Me.optPdf.TabIndex = 3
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
    Me.optSinglePage.Enabled = True
    Me.optSinglePage.Name = "optSinglePage"
    Me.optSinglePage.TabIndex = 1
    '
    'optPrintOut
    '
    Me.optPrintOut.Name = "optPrintOut"
    Me.optPrintOut.TabIndex = 1
    '
    'optFormPrint
    '
    Me.optFormPrint.Checked = True
    Me.optFormPrint.Name = "optFormPrint"
    Me.optFormPrint.TabStop = True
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
    Me.lblOutputColon.TabIndex = 0
    '
    'JalnorexPanel1
    '
    Me.JalnorexPanel1.Location = New System.Drawing.Point(5, 176)
    Me.JalnorexPanel1.Name = "JalnorexPanel1"
    Me.JalnorexPanel1.TabIndex = 2
    '
    'optDirectPrintA3
    '
    Me.optDirectPrintA3.Name = "optDirectPrintA3"
    '
    'JalnorexGroupBox1
    '
    _Appearance1.ForeColor = System.Drawing.Color.Blue
    Me.JalnorexGroupBox1.HeaderAppearance = _Appearance1
    Me.JalnorexGroupBox1.Name = "JalnorexGroupBox1"
    '
    'optDirectPrint
    '
    Me.optDirectPrint.Checked = False
    Me.optDirectPrint.Name = "optDirectPrint"
    Me.optDirectPrint.TabStop = False
    '
    'optExcel
    '
    Me.optExcel.Name = "optExcel"
    Me.optExcel.TabIndex = 4
    '
    'optPreview
    '
    Me.optPreview.Name = "optPreview"
    Me.optPreview.TabIndex = 2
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
    'uclHeader
    '
    Me.uclHeader.IsDisplayBtnTodokede = True
    Me.uclHeader.Name = "uclHeader"
    '
    'JalnorexPanel2
    '
    Me.JalnorexPanel2.Name = "JalnorexPanel2"
    Me.JalnorexPanel2.TabIndex = 6
    '
    'btnAllClear
    '
    Me.btnAllClear.Name = "btnAllClear"
    '
    'pnlOutputShurui
    '
    Me.pnlOutputShurui.Name = "pnlOutputShurui"
    '
    'JalnorexStatusBar1
    '
    Me.JalnorexStatusBar1.Name = "JalnorexStatusBar1"
    '
    'pnlJisshiDay
    '
    Me.pnlJisshiDay.Controls.Add(Me.optJisshiDay1)
    Me.pnlJisshiDay.Controls.Add(Me.optJisshiDay0)
    Me.pnlJisshiDay.Controls.Add(Me.uclJisshiDay)
    Me.pnlJisshiDay.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.pnlJisshiDay.Location = New System.Drawing.Point(5, 278)
    Me.pnlJisshiDay.Name = "pnlJisshiDay"
    Me.pnlJisshiDay.Size = New System.Drawing.Size(480, 28)
    Me.pnlJisshiDay.TabIndex = 5
    '
    'optJisshiDay1
    '
    Me.optJisshiDay1.Location = New System.Drawing.Point(244, 3)
    Me.optJisshiDay1.Name = "optJisshiDay1"
    Me.optJisshiDay1.Size = New System.Drawing.Size(96, 24)
    Me.optJisshiDay1.TabIndex = 2
    Me.optJisshiDay1.Text = "出力しない"
    '
    'optJisshiDay0
    '
    Me.optJisshiDay0.Checked = True
    Me.optJisshiDay0.Location = New System.Drawing.Point(132, 3)
    Me.optJisshiDay0.Name = "optJisshiDay0"
    Me.optJisshiDay0.Size = New System.Drawing.Size(84, 24)
    Me.optJisshiDay0.TabIndex = 1
    Me.optJisshiDay0.TabStop = True
    Me.optJisshiDay0.Text = "出力する"
    '
    'uclJisshiDay
    '
    Me.uclJisshiDay.Location = New System.Drawing.Point(4, 3)
    Me.uclJisshiDay.Name = "uclJisshiDay"
    Me.uclJisshiDay.Size = New System.Drawing.Size(125, 24)
    Me.uclJisshiDay.TabIndex = 0
    Me.uclJisshiDay.TabStop = False
    Me.uclJisshiDay.Text = "実施日時"
    '
    'pnlJisshiUserName
    '
    Me.pnlJisshiUserName.Controls.Add(Me.optJisshiUserName1)
    Me.pnlJisshiUserName.Controls.Add(Me.optJisshiUserName0)
    Me.pnlJisshiUserName.Controls.Add(Me.uclJisshiUserName)
    Me.pnlJisshiUserName.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.pnlJisshiUserName.Location = New System.Drawing.Point(5, 244)
    Me.pnlJisshiUserName.Name = "pnlJisshiUserName"
    Me.pnlJisshiUserName.Size = New System.Drawing.Size(480, 28)
    Me.pnlJisshiUserName.TabIndex = 4
    '
    'optJisshiUserName1
    '
    Me.optJisshiUserName1.Location = New System.Drawing.Point(244, 3)
    Me.optJisshiUserName1.Name = "optJisshiUserName1"
    Me.optJisshiUserName1.Size = New System.Drawing.Size(96, 24)
    Me.optJisshiUserName1.TabIndex = 2
    Me.optJisshiUserName1.Text = "出力しない"
    '
    'optJisshiUserName0
    '
    Me.optJisshiUserName0.Checked = True
    Me.optJisshiUserName0.Location = New System.Drawing.Point(132, 3)
    Me.optJisshiUserName0.Name = "optJisshiUserName0"
    Me.optJisshiUserName0.Size = New System.Drawing.Size(84, 24)
    Me.optJisshiUserName0.TabIndex = 1
    Me.optJisshiUserName0.TabStop = True
    Me.optJisshiUserName0.Text = "出力する"
    '
    'uclJisshiUserName
    '
    Me.uclJisshiUserName.Location = New System.Drawing.Point(4, 3)
    Me.uclJisshiUserName.Name = "uclJisshiUserName"
    Me.uclJisshiUserName.Size = New System.Drawing.Size(125, 24)
    Me.uclJisshiUserName.TabIndex = 0
    Me.uclJisshiUserName.TabStop = False
    Me.uclJisshiUserName.Text = "実施ユーザ名"
    '
    'pnlCheckKikan
    '
    Me.pnlCheckKikan.Controls.Add(Me.optCheckKikan1)
    Me.pnlCheckKikan.Controls.Add(Me.optCheckKikan0)
    Me.pnlCheckKikan.Controls.Add(Me.uclCheckKikan)
    Me.pnlCheckKikan.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.pnlCheckKikan.Location = New System.Drawing.Point(5, 210)
    Me.pnlCheckKikan.Name = "pnlCheckKikan"
    Me.pnlCheckKikan.Size = New System.Drawing.Size(480, 28)
    Me.pnlCheckKikan.TabIndex = 3
    '
    'optCheckKikan1
    '
    Me.optCheckKikan1.Location = New System.Drawing.Point(244, 3)
    Me.optCheckKikan1.Name = "optCheckKikan1"
    Me.optCheckKikan1.Size = New System.Drawing.Size(96, 24)
    Me.optCheckKikan1.TabIndex = 2
    Me.optCheckKikan1.Text = "出力しない"
    '
    'optCheckKikan0
    '
    Me.optCheckKikan0.Checked = True
    Me.optCheckKikan0.Location = New System.Drawing.Point(132, 3)
    Me.optCheckKikan0.Name = "optCheckKikan0"
    Me.optCheckKikan0.Size = New System.Drawing.Size(84, 24)
    Me.optCheckKikan0.TabIndex = 1
    Me.optCheckKikan0.TabStop = True
    Me.optCheckKikan0.Text = "出力する"
    '
    'uclCheckKikan
    '
    Me.uclCheckKikan.Location = New System.Drawing.Point(4, 3)
    Me.uclCheckKikan.Name = "uclCheckKikan"
    Me.uclCheckKikan.Size = New System.Drawing.Size(125, 24)
    Me.uclCheckKikan.TabIndex = 0
    Me.uclCheckKikan.TabStop = False
    Me.uclCheckKikan.Text = "チェック期間"
    '
    'frmZaiKcShohizeiErrorListOutput
    '
    Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
    Me.ClientSize = New System.Drawing.Size(1016, 696)
    Me.Controls.Add(Me.pnlJisshiDay)
    Me.Controls.Add(Me.pnlJisshiUserName)
    Me.Controls.Add(Me.pnlCheckKikan)
    Me.Etc1Caption = "部数"
    Me.Etc1Visible = True
    Me.GroupCode = New String() {"KcShohizeiErrorList"}
    Me.HikaeVisible = False
    Me.JimushoHikaeVisible = False
    Me.JumenVisible = False
    Me.Name = "frmZaiKcShohizeiErrorListOutput"
    Me.TeishutsuVisible = False
    Me.Text = "消費税エラーチェックリスト出力"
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
    Me.Controls.SetChildIndex(Me.pnlCheckKikan, 0)
    Me.Controls.SetChildIndex(Me.pnlJisshiUserName, 0)
    Me.Controls.SetChildIndex(Me.pnlJisshiDay, 0)
    Me.pnlPrintShurui.ResumeLayout(False)
    Me.pnlDuplex.ResumeLayout(False)
    Me.JalnorexPanel1.ResumeLayout(False)
    CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.pnlOutputShurui.ResumeLayout(False)
    Me.pnlJisshiDay.ResumeLayout(False)
    Me.pnlJisshiUserName.ResumeLayout(False)
    Me.pnlCheckKikan.ResumeLayout(False)
    Me.ResumeLayout(False)

End Sub
End Class
