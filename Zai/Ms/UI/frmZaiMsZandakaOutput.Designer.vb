<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiMsZandakaOutput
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
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.pnlOutputMonthYear = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.cboOutputMonthYear = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.uclOutputMonthYear = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlOutputStyle = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optOutputStyle1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optOutputStyle0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclOutputStyle = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlKingakuTanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optKingakuTanni0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKingakuTanni1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclkingakutanni = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlMonthShitei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclMonthShitei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor()
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDuplex.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        Me.pnlMyNumber.SuspendLayout()
        Me.pnlOutputMonthYear.SuspendLayout()
        CType(Me.cboOutputMonthYear, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOutputStyle.SuspendLayout()
        Me.pnlKingakuTanni.SuspendLayout()
        Me.pnlMonthShitei.SuspendLayout()
        Me.SuspendLayout()
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Size = New System.Drawing.Size(524, 256)
        Me.JalnorexPanel2.TabIndex = 9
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
        Me.pnlPrintShurui.Location = New System.Drawing.Point(5, 496)
        Me.pnlPrintShurui.Visible = False
        '
        'optMultiPage
        '
        Me.optMultiPage.Location = New System.Drawing.Point(216, 4)
        '
        'JalnorexGroupBox1
        '
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.JalnorexGroupBox1.HeaderAppearance = Appearance1
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Location = New System.Drawing.Point(5, 528)
        Me.pnlDuplex.Visible = False
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Location = New System.Drawing.Point(5, 176)
        '
        'uclFunction
        '
        CType(Me, Jalnorex.Ixvorio.Framework.Report.Engine.frmFwkPrintShijiBase).uclFunction.SF12KeyText = "全終了"
        '
        'uclHeader
        '
        Me.uclHeader.IsDisplayBtnTodokede = True
        '
        'pnlOutputMonthYear
        '
        Me.pnlOutputMonthYear.Controls.Add(Me.cboOutputMonthYear)
        Me.pnlOutputMonthYear.Controls.Add(Me.uclOutputMonthYear)
        Me.pnlOutputMonthYear.Location = New System.Drawing.Point(5, 210)
        Me.pnlOutputMonthYear.Name = "pnlOutputMonthYear"
        Me.pnlOutputMonthYear.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputMonthYear.TabIndex = 5
        '
        'cboOutputMonthYear
        '
        Me.cboOutputMonthYear.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.cboOutputMonthYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOutputMonthYear.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboOutputMonthYear.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboOutputMonthYear.Location = New System.Drawing.Point(132, 4)
        Me.cboOutputMonthYear.Name = "cboOutputMonthYear"
        Me.cboOutputMonthYear.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboOutputMonthYear.Size = New System.Drawing.Size(300, 20)
        Me.cboOutputMonthYear.TabIndex = 0
        Me.cboOutputMonthYear.Value = ""
        '
        'uclOutputMonthYear
        '
        Me.uclOutputMonthYear.Location = New System.Drawing.Point(4, 3)
        Me.uclOutputMonthYear.Name = "uclOutputMonthYear"
        Me.uclOutputMonthYear.Size = New System.Drawing.Size(125, 24)
        Me.uclOutputMonthYear.TabIndex = 18
        Me.uclOutputMonthYear.TabStop = False
        Me.uclOutputMonthYear.Text = "出力年月"
        '
        'pnlOutputStyle
        '
        Me.pnlOutputStyle.Controls.Add(Me.optOutputStyle1)
        Me.pnlOutputStyle.Controls.Add(Me.optOutputStyle0)
        Me.pnlOutputStyle.Controls.Add(Me.uclOutputStyle)
        Me.pnlOutputStyle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlOutputStyle.Location = New System.Drawing.Point(5, 244)
        Me.pnlOutputStyle.Name = "pnlOutputStyle"
        Me.pnlOutputStyle.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputStyle.TabIndex = 6
        '
        'optOutputStyle1
        '
        Me.optOutputStyle1.Location = New System.Drawing.Point(216, 3)
        Me.optOutputStyle1.Name = "optOutputStyle1"
        Me.optOutputStyle1.Size = New System.Drawing.Size(56, 24)
        Me.optOutputStyle1.TabIndex = 1
        Me.optOutputStyle1.Text = "連月"
        '
        'optOutputStyle0
        '
        Me.optOutputStyle0.Checked = True
        Me.optOutputStyle0.Location = New System.Drawing.Point(132, 3)
        Me.optOutputStyle0.Name = "optOutputStyle0"
        Me.optOutputStyle0.Size = New System.Drawing.Size(56, 24)
        Me.optOutputStyle0.TabIndex = 0
        Me.optOutputStyle0.TabStop = True
        Me.optOutputStyle0.Text = "月別"
        '
        'uclOutputStyle
        '
        Me.uclOutputStyle.Location = New System.Drawing.Point(4, 3)
        Me.uclOutputStyle.Name = "uclOutputStyle"
        Me.uclOutputStyle.Size = New System.Drawing.Size(125, 24)
        Me.uclOutputStyle.TabIndex = 17
        Me.uclOutputStyle.TabStop = False
        Me.uclOutputStyle.Text = "出力形式"
        '
        'pnlKingakuTanni
        '
        Me.pnlKingakuTanni.Controls.Add(Me.optKingakuTanni0)
        Me.pnlKingakuTanni.Controls.Add(Me.optKingakuTanni1)
        Me.pnlKingakuTanni.Controls.Add(Me.uclkingakutanni)
        Me.pnlKingakuTanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlKingakuTanni.Location = New System.Drawing.Point(5, 312)
        Me.pnlKingakuTanni.Name = "pnlKingakuTanni"
        Me.pnlKingakuTanni.Size = New System.Drawing.Size(480, 28)
        Me.pnlKingakuTanni.TabIndex = 8
        '
        'optKingakuTanni0
        '
        Me.optKingakuTanni0.Checked = True
        Me.optKingakuTanni0.Location = New System.Drawing.Point(132, 3)
        Me.optKingakuTanni0.Name = "optKingakuTanni0"
        Me.optKingakuTanni0.Size = New System.Drawing.Size(56, 24)
        Me.optKingakuTanni0.TabIndex = 0
        Me.optKingakuTanni0.TabStop = True
        Me.optKingakuTanni0.Text = "円"
        '
        'optKingakuTanni1
        '
        Me.optKingakuTanni1.Location = New System.Drawing.Point(216, 3)
        Me.optKingakuTanni1.Name = "optKingakuTanni1"
        Me.optKingakuTanni1.Size = New System.Drawing.Size(56, 24)
        Me.optKingakuTanni1.TabIndex = 1
        Me.optKingakuTanni1.Text = "千円"
        '
        'uclkingakutanni
        '
        Me.uclkingakutanni.Location = New System.Drawing.Point(4, 3)
        Me.uclkingakutanni.Name = "uclkingakutanni"
        Me.uclkingakutanni.Size = New System.Drawing.Size(125, 24)
        Me.uclkingakutanni.TabIndex = 16
        Me.uclkingakutanni.TabStop = False
        Me.uclkingakutanni.Text = "金額単位"
        '
        'pnlMonthShitei
        '
        Me.pnlMonthShitei.Controls.Add(Me.lblMonth)
        Me.pnlMonthShitei.Controls.Add(Me.uclMonth)
        Me.pnlMonthShitei.Controls.Add(Me.uclMonthShitei)
        Me.pnlMonthShitei.Location = New System.Drawing.Point(5, 278)
        Me.pnlMonthShitei.Name = "pnlMonthShitei"
        Me.pnlMonthShitei.Size = New System.Drawing.Size(480, 28)
        Me.pnlMonthShitei.TabIndex = 7
        '
        'lblMonth
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblMonth.Appearance = Appearance2
        Me.lblMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMonth.Location = New System.Drawing.Point(160, 3)
        Me.lblMonth.Name = "lblMonth"
        Me.lblMonth.Size = New System.Drawing.Size(25, 24)
        Me.lblMonth.TabIndex = 17
        Me.lblMonth.Text = "月"
        '
        'uclMonth
        '
        Me.uclMonth.Location = New System.Drawing.Point(4, 3)
        Me.uclMonth.Name = "uclMonth"
        Me.uclMonth.Size = New System.Drawing.Size(125, 24)
        Me.uclMonth.TabIndex = 16
        Me.uclMonth.TabStop = False
        Me.uclMonth.Text = "月指定"
        '
        'uclMonthShitei
        '
        Me.uclMonthShitei.GuideData = Nothing
        Me.uclMonthShitei.IsDrawGuideFlg = False
        Me.uclMonthShitei.Location = New System.Drawing.Point(132, 4)
        Me.uclMonthShitei.Modified = False
        Me.uclMonthShitei.Name = "uclMonthShitei"
        Me.uclMonthShitei.Size = New System.Drawing.Size(24, 20)
        Me.uclMonthShitei.TabIndex = 0
        Me.uclMonthShitei.Value = Nothing
        Me.uclMonthShitei.ZeroValid = True
        '
        'frmZaiMsZandakaOutput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlKingakuTanni)
        Me.Controls.Add(Me.pnlMonthShitei)
        Me.Controls.Add(Me.pnlOutputStyle)
        Me.Controls.Add(Me.pnlOutputMonthYear)
        Me.Etc1Caption = "部数"
        Me.Etc1Visible = True
        Me.GroupCode = New String() {"ZaiTest"}
        Me.HikaeVisible = False
        Me.JimushoHikaeVisible = False
        Me.JumenVisible = False
        Me.Name = "frmZaiMsZandakaOutput"
        Me.OutputOrderDirection = CType(1, Jalnorex.Ixvorio.Framework.Report.Engine.frmFwkPrintShijiBase.Direction)
        Me.TeishutsuVisible = False
        Me.Text = "残高一覧表出力"
        Me.Controls.SetChildIndex(Me.pnlMyNumber, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputMonthYear, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputStyle, 0)
        Me.Controls.SetChildIndex(Me.pnlMonthShitei, 0)
        Me.Controls.SetChildIndex(Me.pnlKingakuTanni, 0)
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
        Me.Controls.SetChildIndex(CType(Me, Jalnorex.Ixvorio.Framework.Report.Engine.frmFwkPrintShijiBase).uclFunction, 0)
        Me.Controls.SetChildIndex(Me.JalnorexFixGuide1, 0)
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDuplex.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.pnlMyNumber.ResumeLayout(False)
        Me.pnlOutputMonthYear.ResumeLayout(False)
        CType(Me.cboOutputMonthYear, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOutputStyle.ResumeLayout(False)
        Me.pnlKingakuTanni.ResumeLayout(False)
        Me.pnlMonthShitei.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlKingakuTanni As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents uclkingakutanni As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlOutputMonthYear As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents cboOutputMonthYear As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Friend WithEvents uclOutputMonthYear As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optKingakuTanni0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKingakuTanni1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlMonthShitei As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents pnlOutputStyle As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents lblMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclMonth As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclMonthShitei As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents optOutputStyle1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputStyle0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclOutputStyle As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
End Class
