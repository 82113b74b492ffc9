Imports Jalnorex.Ixvorio.Framework.Report.Engine

''' <summary>frmZaiBmZandakaOutput の概要の説明です。</summary>
Partial Class frmZaiBmZandakaOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

    '*********************************************************************************
    '機能: フォームがコンポーネントの一覧をクリーンアップするために Dispose をオーバーライドします。
    '*********************************************************************************
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    '*********************************************************************************
    '機能: Windows フォーム デザイナ サポートに必要なメソッドです。
    '　　: このメソッドの内容をコード エディタで修正しないでください。
    '*********************************************************************************
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.pnlOutputMonthYear = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclOutputMonthYear = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.cboOutputMonthYear = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.pnlOutputStyle = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optOutputStyle1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optOutputStyle0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclOutputStyle = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlMonthShitei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclMonthShitei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor()
        Me.uclMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlKingakuTanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optKingakuTanni1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKingakuTanni0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclKingakuTanni = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlBumonRange = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblFromTo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtToBumonName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtFromBumonName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclToBumonCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor()
        Me.uclFromBumonCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor()
        Me.uclBumonRange = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDuplex.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        Me.pnlOutputMonthYear.SuspendLayout()
        CType(Me.cboOutputMonthYear, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOutputStyle.SuspendLayout()
        Me.pnlMonthShitei.SuspendLayout()
        Me.pnlKingakuTanni.SuspendLayout()
        Me.pnlBumonRange.SuspendLayout()
        CType(Me.txtToBumonName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFromBumonName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Size = New System.Drawing.Size(524, 88)
        Me.JalnorexPanel2.TabIndex = 11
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
        'pnlOutputShurui
        '
        Me.pnlOutputShurui.TabIndex = 0
        '
        'pnlPrintShurui
        '
        Me.pnlPrintShurui.Location = New System.Drawing.Point(5, 488)
        Me.pnlPrintShurui.Visible = False
        '
        'optMultiPage
        '
        Me.optMultiPage.TabIndex = 4
        '
        'JalnorexGroupBox1
        '
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.JalnorexGroupBox1.HeaderAppearance = Appearance1
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Location = New System.Drawing.Point(5, 512)
        Me.pnlDuplex.Visible = False
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Location = New System.Drawing.Point(5, 176)
        Me.JalnorexPanel1.TabIndex = 1
        '
        'optSinglePage
        '
        Me.optSinglePage.TabIndex = 3
        '
        'uclFunction
        '
        Me.uclFunction.SF12KeyText = "全終了"
        '
        'uclHeader
        '
        Me.uclHeader.IsDisplayBtnTodokede = True
        '
        'pnlOutputMonthYear
        '
        Me.pnlOutputMonthYear.Controls.Add(Me.uclOutputMonthYear)
        Me.pnlOutputMonthYear.Controls.Add(Me.cboOutputMonthYear)
        Me.pnlOutputMonthYear.Location = New System.Drawing.Point(5, 210)
        Me.pnlOutputMonthYear.Name = "pnlOutputMonthYear"
        Me.pnlOutputMonthYear.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputMonthYear.TabIndex = 2
        '
        'uclOutputMonthYear
        '
        Me.uclOutputMonthYear.Location = New System.Drawing.Point(4, 3)
        Me.uclOutputMonthYear.Name = "uclOutputMonthYear"
        Me.uclOutputMonthYear.Size = New System.Drawing.Size(125, 24)
        Me.uclOutputMonthYear.TabIndex = 17
        Me.uclOutputMonthYear.TabStop = False
        Me.uclOutputMonthYear.Text = "出力年月"
        '
        'cboOutputMonthYear
        '
        Me.cboOutputMonthYear.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.cboOutputMonthYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOutputMonthYear.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboOutputMonthYear.Location = New System.Drawing.Point(132, 4)
        Me.cboOutputMonthYear.Name = "cboOutputMonthYear"
        Me.cboOutputMonthYear.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboOutputMonthYear.Size = New System.Drawing.Size(300, 20)
        Me.cboOutputMonthYear.TabIndex = 5
        Me.cboOutputMonthYear.Value = ""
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
        Me.pnlOutputStyle.TabIndex = 3
        '
        'optOutputStyle1
        '
        Me.optOutputStyle1.Location = New System.Drawing.Point(216, 3)
        Me.optOutputStyle1.Name = "optOutputStyle1"
        Me.optOutputStyle1.Size = New System.Drawing.Size(56, 24)
        Me.optOutputStyle1.TabIndex = 7
        Me.optOutputStyle1.Text = "連月"
        '
        'optOutputStyle0
        '
        Me.optOutputStyle0.Checked = True
        Me.optOutputStyle0.Location = New System.Drawing.Point(132, 3)
        Me.optOutputStyle0.Name = "optOutputStyle0"
        Me.optOutputStyle0.Size = New System.Drawing.Size(56, 24)
        Me.optOutputStyle0.TabIndex = 6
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
        'pnlMonthShitei
        '
        Me.pnlMonthShitei.Controls.Add(Me.lblMonth)
        Me.pnlMonthShitei.Controls.Add(Me.uclMonthShitei)
        Me.pnlMonthShitei.Controls.Add(Me.uclMonth)
        Me.pnlMonthShitei.Location = New System.Drawing.Point(5, 278)
        Me.pnlMonthShitei.Name = "pnlMonthShitei"
        Me.pnlMonthShitei.Size = New System.Drawing.Size(480, 28)
        Me.pnlMonthShitei.TabIndex = 4
        '
        'lblMonth
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblMonth.Appearance = Appearance2
        Me.lblMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMonth.Location = New System.Drawing.Point(160, 3)
        Me.lblMonth.Name = "lblMonth"
        Me.lblMonth.Size = New System.Drawing.Size(25, 24)
        Me.lblMonth.TabIndex = 19
        Me.lblMonth.Text = "月"
        '
        'uclMonthShitei
        '
        Me.uclMonthShitei.GuideData = Nothing
        Me.uclMonthShitei.IsDrawGuideFlg = False
        Me.uclMonthShitei.Location = New System.Drawing.Point(132, 4)
        Me.uclMonthShitei.Modified = False
        Me.uclMonthShitei.Name = "uclMonthShitei"
        Me.uclMonthShitei.Size = New System.Drawing.Size(24, 20)
        Me.uclMonthShitei.TabIndex = 8
        Me.uclMonthShitei.Value = Nothing
        '
        'uclMonth
        '
        Me.uclMonth.Location = New System.Drawing.Point(4, 3)
        Me.uclMonth.Name = "uclMonth"
        Me.uclMonth.Size = New System.Drawing.Size(125, 24)
        Me.uclMonth.TabIndex = 17
        Me.uclMonth.TabStop = False
        Me.uclMonth.Text = "月指定"
        '
        'pnlKingakuTanni
        '
        Me.pnlKingakuTanni.Controls.Add(Me.optKingakuTanni1)
        Me.pnlKingakuTanni.Controls.Add(Me.optKingakuTanni0)
        Me.pnlKingakuTanni.Controls.Add(Me.uclKingakuTanni)
        Me.pnlKingakuTanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlKingakuTanni.Location = New System.Drawing.Point(5, 312)
        Me.pnlKingakuTanni.Name = "pnlKingakuTanni"
        Me.pnlKingakuTanni.Size = New System.Drawing.Size(480, 28)
        Me.pnlKingakuTanni.TabIndex = 5
        '
        'optKingakuTanni1
        '
        Me.optKingakuTanni1.Location = New System.Drawing.Point(216, 3)
        Me.optKingakuTanni1.Name = "optKingakuTanni1"
        Me.optKingakuTanni1.Size = New System.Drawing.Size(56, 24)
        Me.optKingakuTanni1.TabIndex = 10
        Me.optKingakuTanni1.Text = "千円"
        '
        'optKingakuTanni0
        '
        Me.optKingakuTanni0.Checked = True
        Me.optKingakuTanni0.Location = New System.Drawing.Point(132, 3)
        Me.optKingakuTanni0.Name = "optKingakuTanni0"
        Me.optKingakuTanni0.Size = New System.Drawing.Size(56, 24)
        Me.optKingakuTanni0.TabIndex = 9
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
        'pnlBumonRange
        '
        Me.pnlBumonRange.Controls.Add(Me.lblFromTo)
        Me.pnlBumonRange.Controls.Add(Me.txtToBumonName)
        Me.pnlBumonRange.Controls.Add(Me.txtFromBumonName)
        Me.pnlBumonRange.Controls.Add(Me.uclToBumonCode)
        Me.pnlBumonRange.Controls.Add(Me.uclFromBumonCode)
        Me.pnlBumonRange.Controls.Add(Me.uclBumonRange)
        Me.pnlBumonRange.Location = New System.Drawing.Point(5, 346)
        Me.pnlBumonRange.Name = "pnlBumonRange"
        Me.pnlBumonRange.Size = New System.Drawing.Size(584, 28)
        Me.pnlBumonRange.TabIndex = 6
        '
        'lblFromTo
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblFromTo.Appearance = Appearance3
        Me.lblFromTo.Location = New System.Drawing.Point(342, 3)
        Me.lblFromTo.Name = "lblFromTo"
        Me.lblFromTo.Size = New System.Drawing.Size(20, 24)
        Me.lblFromTo.TabIndex = 5
        Me.lblFromTo.Text = "～"
        '
        'txtToBumonName
        '
        Me.txtToBumonName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtToBumonName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtToBumonName.Location = New System.Drawing.Point(403, 4)
        Me.txtToBumonName.Name = "txtToBumonName"
        Me.txtToBumonName.ReadOnly = True
        Me.txtToBumonName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtToBumonName.Size = New System.Drawing.Size(169, 20)
        Me.txtToBumonName.TabIndex = 4
        Me.txtToBumonName.TabStop = False
        '
        'txtFromBumonName
        '
        Me.txtFromBumonName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFromBumonName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFromBumonName.Location = New System.Drawing.Point(171, 4)
        Me.txtFromBumonName.Name = "txtFromBumonName"
        Me.txtFromBumonName.ReadOnly = True
        Me.txtFromBumonName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFromBumonName.Size = New System.Drawing.Size(169, 20)
        Me.txtFromBumonName.TabIndex = 3
        Me.txtFromBumonName.TabStop = False
        '
        'uclToBumonCode
        '
        Me.uclToBumonCode.BumonLevel = 0
        Me.uclToBumonCode.GuideData = Nothing
        Me.uclToBumonCode.IsHasseiBumon = False
        Me.uclToBumonCode.IsKyotsuhiBumon = False
        Me.uclToBumonCode.IsNinniShukeisaki = False
        Me.uclToBumonCode.Location = New System.Drawing.Point(364, 4)
        Me.uclToBumonCode.Modified = False
        Me.uclToBumonCode.Name = "uclToBumonCode"
        Me.uclToBumonCode.Size = New System.Drawing.Size(40, 20)
        Me.uclToBumonCode.TabIndex = 12
        '
        'uclFromBumonCode
        '
        Me.uclFromBumonCode.BumonLevel = 0
        Me.uclFromBumonCode.GuideData = Nothing
        Me.uclFromBumonCode.IsHasseiBumon = False
        Me.uclFromBumonCode.IsKyotsuhiBumon = False
        Me.uclFromBumonCode.IsNinniShukeisaki = False
        Me.uclFromBumonCode.Location = New System.Drawing.Point(136, 4)
        Me.uclFromBumonCode.Modified = False
        Me.uclFromBumonCode.Name = "uclFromBumonCode"
        Me.uclFromBumonCode.Size = New System.Drawing.Size(40, 20)
        Me.uclFromBumonCode.TabIndex = 11
        '
        'uclBumonRange
        '
        Me.uclBumonRange.Location = New System.Drawing.Point(4, 3)
        Me.uclBumonRange.Name = "uclBumonRange"
        Me.uclBumonRange.Size = New System.Drawing.Size(125, 24)
        Me.uclBumonRange.TabIndex = 0
        Me.uclBumonRange.TabStop = False
        Me.uclBumonRange.Text = "部門範囲"
        '
        'frmZaiBmZandakaOutput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlBumonRange)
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
        Me.Name = "frmZaiBmZandakaOutput"
        Me.OutputOrderDirection = Jalnorex.Ixvorio.Framework.Report.Engine.frmFwkPrintShijiBase.Direction.Horizontal
        Me.TeishutsuVisible = False
        Me.Text = "部門別残高一覧表出力"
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
        Me.Controls.SetChildIndex(Me.uclFunction, 0)
        Me.Controls.SetChildIndex(Me.JalnorexFixGuide1, 0)
        Me.Controls.SetChildIndex(Me.pnlBumonRange, 0)
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDuplex.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.pnlOutputMonthYear.ResumeLayout(False)
        CType(Me.cboOutputMonthYear, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOutputStyle.ResumeLayout(False)
        Me.pnlMonthShitei.ResumeLayout(False)
        Me.pnlKingakuTanni.ResumeLayout(False)
        Me.pnlBumonRange.ResumeLayout(False)
        CType(Me.txtToBumonName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFromBumonName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    '*********************************************************************************
    '機能　：コンポーネント デザイナによって必要とされます。
    '　　　：警告 変数名を変更するときは、関連するすべてのコードを 
    '　　　　コンポーネント デザイナで変更する必要があります。 
    'その他：
    '*********************************************************************************
    Friend WithEvents pnlOutputMonthYear As Framework.UI.JalnorexPanel
    Friend WithEvents uclOutputMonthYear As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents cboOutputMonthYear As Framework.UI.JalnorexComboEditor
    Friend WithEvents pnlOutputStyle As Framework.UI.JalnorexPanel
    Friend WithEvents pnlMonthShitei As Framework.UI.JalnorexPanel
    Friend WithEvents pnlKingakuTanni As Framework.UI.JalnorexPanel
    Friend WithEvents optKingakuTanni1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKingakuTanni0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKingakuTanni As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlBumonRange As Framework.UI.JalnorexPanel
    Friend WithEvents uclBumonRange As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optOutputStyle1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputStyle0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclOutputStyle As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblFromTo As Framework.UI.JalnorexLabel
    Friend WithEvents lblMonth As Framework.UI.JalnorexLabel
    Friend WithEvents uclMonthShitei As Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents uclMonth As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents txtToBumonName As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtFromBumonName As Framework.UI.JalnorexTextEditor
    Friend WithEvents uclToBumonCode As Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents uclFromBumonCode As Fw.UI.ZaiFwBumonIDTextEditor
End Class
