<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiPjDaichoOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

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

    Friend WithEvents pnlOutputKbn As Framework.UI.JalnorexPanel
    Friend WithEvents uclOutputKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optOutputKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlOutputMonth As Framework.UI.JalnorexPanel
    Friend WithEvents uclOutputMonth As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblToOutputMonth As Framework.UI.JalnorexLabel
    Friend WithEvents lblFromToOutputMonth As Framework.UI.JalnorexLabel
    Friend WithEvents lblFromOutputMonth As Framework.UI.JalnorexLabel
    Friend WithEvents uclToOutputMonth As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents uclFromOutputMonth As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents pnlKessanShiwake As Framework.UI.JalnorexPanel
    Friend WithEvents uclKessanShiwake As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optKessanShiwake0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKessanShiwake1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclToProjectCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents lblFromToProjectHani As Framework.UI.JalnorexLabel
    Friend WithEvents txtFromProjectName As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtToProjectName As Framework.UI.JalnorexTextEditor
    Friend WithEvents uclFromProjectCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents pnlProjectHani As Framework.UI.JalnorexPanel
    Friend WithEvents uclProjectHani As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon

#Region " Component Designer generated code "

    '''  -----------------------------------------------------------------------------
    ''' <summary>すべてのデザインのサポートに必要なメソッドです。
    '''  このメソッドのコンテンツはコード エディタを使って変更しないでください。
    ''' </summary>
    '''  -----------------------------------------------------------------------------
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiPjDaichoOutput))
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.pnlOutputKbn = New Framework.UI.JalnorexPanel()
        Me.uclOutputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optOutputKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.optOutputKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.pnlOutputMonth = New Framework.UI.JalnorexPanel()
        Me.uclOutputMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblToOutputMonth = New Framework.UI.JalnorexLabel()
        Me.lblFromToOutputMonth = New Framework.UI.JalnorexLabel()
        Me.lblFromOutputMonth = New Framework.UI.JalnorexLabel()
        Me.uclToOutputMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor()
        Me.uclFromOutputMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor()
        Me.pnlKessanShiwake = New Framework.UI.JalnorexPanel()
        Me.uclKessanShiwake = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optKessanShiwake0 = New Framework.UI.JalnorexRadioButton()
        Me.optKessanShiwake1 = New Framework.UI.JalnorexRadioButton()
        Me.uclToProjectCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor()
        Me.lblFromToProjectHani = New Framework.UI.JalnorexLabel()
        Me.txtFromProjectName = New Framework.UI.JalnorexTextEditor()
        Me.txtToProjectName = New Framework.UI.JalnorexTextEditor()
        Me.uclFromProjectCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor()
        Me.pnlProjectHani = New Framework.UI.JalnorexPanel()
        Me.uclProjectHani = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDuplex.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        Me.pnlMyNumber.SuspendLayout()
        Me.pnlOutputKbn.SuspendLayout()
        Me.pnlOutputMonth.SuspendLayout()
        Me.pnlKessanShiwake.SuspendLayout()
        CType(Me.txtFromProjectName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToProjectName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlProjectHani.SuspendLayout()
        Me.SuspendLayout()
        '
        'JalnorexFixGuide1
        '
        Me.JalnorexFixGuide1.FixGuideString = resources.GetString("JalnorexFixGuide1.FixGuideString")
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Size = New System.Drawing.Size(524, 72)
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
        Me.pnlPrintShurui.Location = New System.Drawing.Point(528, 488)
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
        Me.pnlDuplex.Location = New System.Drawing.Point(528, 520)
        Me.pnlDuplex.Visible = False
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexPanel1.Location = New System.Drawing.Point(5, 171)
        Me.JalnorexPanel1.TabIndex = 2
        '
        'uclFunction
        '
        Me.uclFunction.F6KeyText = "出力様式"
        Me.uclFunction.SF12KeyText = "全終了  "
        '
        'uclHeader
        '
        Me.uclHeader.IsDisplayBtnTodokede = True
        '
        'pnlOutputKbn
        '
        Me.pnlOutputKbn.Controls.Add(Me.uclOutputKbn)
        Me.pnlOutputKbn.Controls.Add(Me.optOutputKbn0)
        Me.pnlOutputKbn.Controls.Add(Me.optOutputKbn1)
        Me.pnlOutputKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlOutputKbn.Location = New System.Drawing.Point(5, 200)
        Me.pnlOutputKbn.Name = "pnlOutputKbn"
        Me.pnlOutputKbn.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputKbn.TabIndex = 3
        '
        'uclOutputKbn
        '
        Me.uclOutputKbn.Location = New System.Drawing.Point(4, 2)
        Me.uclOutputKbn.Name = "uclOutputKbn"
        Me.uclOutputKbn.Size = New System.Drawing.Size(125, 24)
        Me.uclOutputKbn.TabIndex = 0
        Me.uclOutputKbn.TabStop = False
        Me.uclOutputKbn.Text = "出力区分"
        '
        'optOutputKbn0
        '
        Me.optOutputKbn0.Checked = True
        Me.optOutputKbn0.Location = New System.Drawing.Point(132, 2)
        Me.optOutputKbn0.Name = "optOutputKbn0"
        Me.optOutputKbn0.Size = New System.Drawing.Size(56, 24)
        Me.optOutputKbn0.TabIndex = 0
        Me.optOutputKbn0.TabStop = True
        Me.optOutputKbn0.Text = "当期"
        '
        'optOutputKbn1
        '
        Me.optOutputKbn1.Location = New System.Drawing.Point(216, 2)
        Me.optOutputKbn1.Name = "optOutputKbn1"
        Me.optOutputKbn1.Size = New System.Drawing.Size(56, 24)
        Me.optOutputKbn1.TabIndex = 1
        Me.optOutputKbn1.Text = "翌期"
        '
        'pnlOutputMonth
        '
        Me.pnlOutputMonth.Controls.Add(Me.uclOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.lblToOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.lblFromToOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.lblFromOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.uclToOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.uclFromOutputMonth)
        Me.pnlOutputMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlOutputMonth.Location = New System.Drawing.Point(5, 229)
        Me.pnlOutputMonth.Name = "pnlOutputMonth"
        Me.pnlOutputMonth.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputMonth.TabIndex = 4
        '
        'uclOutputMonth
        '
        Me.uclOutputMonth.Location = New System.Drawing.Point(4, 2)
        Me.uclOutputMonth.Name = "uclOutputMonth"
        Me.uclOutputMonth.Size = New System.Drawing.Size(125, 24)
        Me.uclOutputMonth.TabIndex = 0
        Me.uclOutputMonth.TabStop = False
        Me.uclOutputMonth.Text = "出力月"
        '
        'lblToOutputMonth
        '
        appearance7.TextVAlignAsString = "Middle"
        Me.lblToOutputMonth.Appearance = appearance7
        Me.lblToOutputMonth.Location = New System.Drawing.Point(240, 3)
        Me.lblToOutputMonth.Name = "lblToOutputMonth"
        Me.lblToOutputMonth.Size = New System.Drawing.Size(20, 24)
        Me.lblToOutputMonth.TabIndex = 0
        Me.lblToOutputMonth.Text = "月"
        '
        'lblFromToOutputMonth
        '
        appearance8.TextVAlignAsString = "Middle"
        Me.lblFromToOutputMonth.Appearance = appearance8
        Me.lblFromToOutputMonth.Location = New System.Drawing.Point(186, 3)
        Me.lblFromToOutputMonth.Name = "lblFromToOutputMonth"
        Me.lblFromToOutputMonth.Size = New System.Drawing.Size(20, 24)
        Me.lblFromToOutputMonth.TabIndex = 0
        Me.lblFromToOutputMonth.Text = "～"
        '
        'lblFromOutputMonth
        '
        appearance9.TextVAlignAsString = "Middle"
        Me.lblFromOutputMonth.Appearance = appearance9
        Me.lblFromOutputMonth.Location = New System.Drawing.Point(160, 3)
        Me.lblFromOutputMonth.Name = "lblFromOutputMonth"
        Me.lblFromOutputMonth.Size = New System.Drawing.Size(20, 24)
        Me.lblFromOutputMonth.TabIndex = 0
        Me.lblFromOutputMonth.Text = "月"
        '
        'uclToOutputMonth
        '
        Me.uclToOutputMonth.GuideData = Nothing
        Me.uclToOutputMonth.Location = New System.Drawing.Point(216, 4)
        Me.uclToOutputMonth.Modified = False
        Me.uclToOutputMonth.Name = "uclToOutputMonth"
        Me.uclToOutputMonth.ShiwakeStartCheck = True
        Me.uclToOutputMonth.Size = New System.Drawing.Size(24, 20)
        Me.uclToOutputMonth.TabIndex = 1
        Me.uclToOutputMonth.Value = Nothing
        '
        'uclFromOutputMonth
        '
        Me.uclFromOutputMonth.GuideData = Nothing
        Me.uclFromOutputMonth.Location = New System.Drawing.Point(132, 4)
        Me.uclFromOutputMonth.Modified = False
        Me.uclFromOutputMonth.Name = "uclFromOutputMonth"
        Me.uclFromOutputMonth.ShiwakeStartCheck = True
        Me.uclFromOutputMonth.Size = New System.Drawing.Size(24, 20)
        Me.uclFromOutputMonth.TabIndex = 0
        Me.uclFromOutputMonth.Value = Nothing
        '
        'pnlKessanShiwake
        '
        Me.pnlKessanShiwake.Controls.Add(Me.uclKessanShiwake)
        Me.pnlKessanShiwake.Controls.Add(Me.optKessanShiwake0)
        Me.pnlKessanShiwake.Controls.Add(Me.optKessanShiwake1)
        Me.pnlKessanShiwake.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlKessanShiwake.Location = New System.Drawing.Point(5, 258)
        Me.pnlKessanShiwake.Name = "pnlKessanShiwake"
        Me.pnlKessanShiwake.Size = New System.Drawing.Size(480, 28)
        Me.pnlKessanShiwake.TabIndex = 5
        '
        'uclKessanShiwake
        '
        Me.uclKessanShiwake.Location = New System.Drawing.Point(4, 2)
        Me.uclKessanShiwake.Name = "uclKessanShiwake"
        Me.uclKessanShiwake.Size = New System.Drawing.Size(125, 24)
        Me.uclKessanShiwake.TabIndex = 0
        Me.uclKessanShiwake.TabStop = False
        Me.uclKessanShiwake.Text = "決算仕訳"
        '
        'optKessanShiwake0
        '
        Me.optKessanShiwake0.Checked = True
        Me.optKessanShiwake0.Location = New System.Drawing.Point(132, 2)
        Me.optKessanShiwake0.Name = "optKessanShiwake0"
        Me.optKessanShiwake0.Size = New System.Drawing.Size(56, 24)
        Me.optKessanShiwake0.TabIndex = 0
        Me.optKessanShiwake0.TabStop = True
        Me.optKessanShiwake0.Text = "含む"
        '
        'optKessanShiwake1
        '
        Me.optKessanShiwake1.Location = New System.Drawing.Point(216, 2)
        Me.optKessanShiwake1.Name = "optKessanShiwake1"
        Me.optKessanShiwake1.Size = New System.Drawing.Size(88, 24)
        Me.optKessanShiwake1.TabIndex = 1
        Me.optKessanShiwake1.Text = "含まない"
        '
        'uclToProjectCode
        '
        Me.uclToProjectCode.BumonLevel = 0
        Me.uclToProjectCode.GuideData = Nothing
        Me.uclToProjectCode.IsHasseiBumon = False
        Me.uclToProjectCode.IsKyotsuhiBumon = False
        Me.uclToProjectCode.IsNinniShukeisaki = False
        Me.uclToProjectCode.IsProject = True
        Me.uclToProjectCode.Location = New System.Drawing.Point(368, 4)
        Me.uclToProjectCode.MessageID = "Zai_Err_ProjectCode"
        Me.uclToProjectCode.Modified = False
        Me.uclToProjectCode.Name = "uclToProjectCode"
        Me.uclToProjectCode.Size = New System.Drawing.Size(40, 20)
        Me.uclToProjectCode.TabIndex = 2
        '
        'lblFromToProjectHani
        '
        appearance23.TextVAlignAsString = "Middle"
        Me.lblFromToProjectHani.Appearance = appearance23
        Me.lblFromToProjectHani.Location = New System.Drawing.Point(343, 4)
        Me.lblFromToProjectHani.Name = "lblFromToProjectHani"
        Me.lblFromToProjectHani.Size = New System.Drawing.Size(24, 20)
        Me.lblFromToProjectHani.TabIndex = 0
        Me.lblFromToProjectHani.Text = "～"
        '
        'txtFromProjectName
        '
        Me.txtFromProjectName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFromProjectName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFromProjectName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFromProjectName.Location = New System.Drawing.Point(171, 4)
        Me.txtFromProjectName.Name = "txtFromProjectName"
        Me.txtFromProjectName.ReadOnly = True
        Me.txtFromProjectName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFromProjectName.Size = New System.Drawing.Size(168, 20)
        Me.txtFromProjectName.TabIndex = 1
        Me.txtFromProjectName.TabStop = False
        Me.txtFromProjectName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtToProjectName
        '
        Me.txtToProjectName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtToProjectName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtToProjectName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToProjectName.Location = New System.Drawing.Point(407, 4)
        Me.txtToProjectName.Name = "txtToProjectName"
        Me.txtToProjectName.ReadOnly = True
        Me.txtToProjectName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtToProjectName.Size = New System.Drawing.Size(168, 20)
        Me.txtToProjectName.TabIndex = 3
        Me.txtToProjectName.TabStop = False
        Me.txtToProjectName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclFromProjectCode
        '
        Me.uclFromProjectCode.BumonLevel = 0
        Me.uclFromProjectCode.GuideData = Nothing
        Me.uclFromProjectCode.IsHasseiBumon = False
        Me.uclFromProjectCode.IsKyotsuhiBumon = False
        Me.uclFromProjectCode.IsNinniShukeisaki = False
        Me.uclFromProjectCode.IsProject = True
        Me.uclFromProjectCode.Location = New System.Drawing.Point(132, 4)
        Me.uclFromProjectCode.MessageID = "Zai_Err_ProjectCode"
        Me.uclFromProjectCode.Modified = False
        Me.uclFromProjectCode.Name = "uclFromProjectCode"
        Me.uclFromProjectCode.Size = New System.Drawing.Size(40, 20)
        Me.uclFromProjectCode.TabIndex = 0
        '
        'pnlProjectHani
        '
        Me.pnlProjectHani.Controls.Add(Me.uclProjectHani)
        Me.pnlProjectHani.Controls.Add(Me.uclToProjectCode)
        Me.pnlProjectHani.Controls.Add(Me.lblFromToProjectHani)
        Me.pnlProjectHani.Controls.Add(Me.txtFromProjectName)
        Me.pnlProjectHani.Controls.Add(Me.txtToProjectName)
        Me.pnlProjectHani.Controls.Add(Me.uclFromProjectCode)
        Me.pnlProjectHani.Location = New System.Drawing.Point(5, 287)
        Me.pnlProjectHani.Name = "pnlProjectHani"
        Me.pnlProjectHani.Size = New System.Drawing.Size(579, 28)
        Me.pnlProjectHani.TabIndex = 6
        '
        'uclProjectHani
        '
        Me.uclProjectHani.Location = New System.Drawing.Point(4, 2)
        Me.uclProjectHani.Name = "uclProjectHani"
        Me.uclProjectHani.Size = New System.Drawing.Size(125, 24)
        Me.uclProjectHani.TabIndex = 0
        Me.uclProjectHani.TabStop = False
        Me.uclProjectHani.Text = "プロジェクト範囲"
        '
        'frmZaiPjDaichoOutput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlProjectHani)
        Me.Controls.Add(Me.pnlOutputKbn)
        Me.Controls.Add(Me.pnlOutputMonth)
        Me.Controls.Add(Me.pnlKessanShiwake)
        Me.Etc1Caption = "部数"
        Me.Etc1Visible = True
        Me.GroupCode = New String() {"PjDaicho"}
        Me.HikaeVisible = False
        Me.JimushoHikaeVisible = False
        Me.JumenVisible = False
        Me.Name = "frmZaiPjDaichoOutput"
        Me.OutputOrderDirection = Jalnorex.Ixvorio.Framework.Report.Engine.frmFwkPrintShijiBase.Direction.Vertical
        Me.TeishutsuVisible = False
        Me.Text = "プロジェクト台帳出力"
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
        Me.Controls.SetChildIndex(Me.pnlKessanShiwake, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputMonth, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputKbn, 0)
        Me.Controls.SetChildIndex(Me.pnlProjectHani, 0)
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDuplex.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.pnlMyNumber.ResumeLayout(False)
        Me.pnlOutputKbn.ResumeLayout(False)
        Me.pnlOutputMonth.ResumeLayout(False)
        Me.pnlKessanShiwake.ResumeLayout(False)
        CType(Me.txtFromProjectName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToProjectName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlProjectHani.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
