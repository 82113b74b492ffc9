<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiPjRengetsuOutput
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
    Private components As Global.System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiPjRengetsuOutput))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.pnlOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblFromOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclFromOutputMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor()
        Me.uclOutputMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlKessanShiwake = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optKessanShiwake1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKessanShiwake0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclKessanShiwake = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.gpbOutputProject = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optOutputProject2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optOutputProject1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optOutputProject0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbProjectHanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.uclFromProjectCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor()
        Me.txtToProjectName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.lblFromTo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtFromProjectName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclToProjectCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor()
        Me.gpbShiteiProject = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.lblProjectCode = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclProjectCode8 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor()
        Me.uclProjectCode7 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor()
        Me.uclProjectCode6 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor()
        Me.uclProjectCode5 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor()
        Me.uclProjectCode4 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor()
        Me.uclProjectCode3 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor()
        Me.uclProjectCode2 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor()
        Me.uclProjectCode1 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor()
        Me.linProject = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblHyojiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtProjectName8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtProjectName7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtProjectName6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtProjectName5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtProjectName4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtProjectName3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtProjectName2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtProjectName1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.pnlKingakuTanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optKingakuTanni1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKingakuTanni0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclKingakuTanni = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDuplex.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        Me.pnlMyNumber.SuspendLayout()
        Me.pnlOutputMonth.SuspendLayout()
        Me.pnlKessanShiwake.SuspendLayout()
        CType(Me.gpbOutputProject, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbOutputProject.SuspendLayout()
        CType(Me.gpbProjectHanni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbProjectHanni.SuspendLayout()
        CType(Me.txtToProjectName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFromProjectName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbShiteiProject, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShiteiProject.SuspendLayout()
        CType(Me.txtProjectName8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProjectName7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProjectName6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProjectName5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProjectName4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProjectName3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProjectName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProjectName1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKingakuTanni.SuspendLayout()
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
        Me.pnlPrintShurui.Location = New System.Drawing.Point(5, 496)
        Me.pnlPrintShurui.Visible = False
        '
        'JalnorexGroupBox1
        '
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.JalnorexGroupBox1.HeaderAppearance = Appearance1
        '
        'btnAllSelect
        '
        Me.btnAllSelect.TabIndex = 8
        '
        'btnAllClear
        '
        Me.btnAllClear.TabIndex = 8
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Location = New System.Drawing.Point(5, 528)
        Me.pnlDuplex.Visible = False
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Location = New System.Drawing.Point(5, 176)
        Me.JalnorexPanel1.TabIndex = 2
        '
        'uclFunction
        '
        Me.uclFunction.F6Enabled = False
        Me.uclFunction.SF12KeyText = "全終了"
        '
        'uclHeader
        '
        Me.uclHeader.IsDisplayBtnTodokede = True
        '
        'pnlOutputMonth
        '
        Me.pnlOutputMonth.Controls.Add(Me.lblFromOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.uclFromOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.uclOutputMonth)
        Me.pnlOutputMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlOutputMonth.Location = New System.Drawing.Point(5, 208)
        Me.pnlOutputMonth.Name = "pnlOutputMonth"
        Me.pnlOutputMonth.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputMonth.TabIndex = 3
        '
        'lblFromOutputMonth
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblFromOutputMonth.Appearance = Appearance2
        Me.lblFromOutputMonth.Location = New System.Drawing.Point(162, 3)
        Me.lblFromOutputMonth.Name = "lblFromOutputMonth"
        Me.lblFromOutputMonth.Size = New System.Drawing.Size(20, 24)
        Me.lblFromOutputMonth.TabIndex = 3
        Me.lblFromOutputMonth.Text = "月"
        '
        'uclFromOutputMonth
        '
        Me.uclFromOutputMonth.GuideData = Nothing
        Me.uclFromOutputMonth.Location = New System.Drawing.Point(132, 3)
        Me.uclFromOutputMonth.Modified = False
        Me.uclFromOutputMonth.Name = "uclFromOutputMonth"
        Me.uclFromOutputMonth.Size = New System.Drawing.Size(24, 20)
        Me.uclFromOutputMonth.TabIndex = 0
        Me.uclFromOutputMonth.Value = Nothing
        '
        'uclOutputMonth
        '
        Me.uclOutputMonth.Location = New System.Drawing.Point(4, 3)
        Me.uclOutputMonth.Name = "uclOutputMonth"
        Me.uclOutputMonth.Size = New System.Drawing.Size(125, 24)
        Me.uclOutputMonth.TabIndex = 0
        Me.uclOutputMonth.TabStop = False
        Me.uclOutputMonth.Text = "出力月"
        '
        'pnlKessanShiwake
        '
        Me.pnlKessanShiwake.Controls.Add(Me.optKessanShiwake1)
        Me.pnlKessanShiwake.Controls.Add(Me.optKessanShiwake0)
        Me.pnlKessanShiwake.Controls.Add(Me.uclKessanShiwake)
        Me.pnlKessanShiwake.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlKessanShiwake.Location = New System.Drawing.Point(5, 240)
        Me.pnlKessanShiwake.Name = "pnlKessanShiwake"
        Me.pnlKessanShiwake.Size = New System.Drawing.Size(480, 28)
        Me.pnlKessanShiwake.TabIndex = 4
        '
        'optKessanShiwake1
        '
        Me.optKessanShiwake1.Location = New System.Drawing.Point(216, 3)
        Me.optKessanShiwake1.Name = "optKessanShiwake1"
        Me.optKessanShiwake1.Size = New System.Drawing.Size(80, 24)
        Me.optKessanShiwake1.TabIndex = 1
        Me.optKessanShiwake1.Text = "含まない"
        '
        'optKessanShiwake0
        '
        Me.optKessanShiwake0.Checked = True
        Me.optKessanShiwake0.Location = New System.Drawing.Point(132, 3)
        Me.optKessanShiwake0.Name = "optKessanShiwake0"
        Me.optKessanShiwake0.Size = New System.Drawing.Size(56, 24)
        Me.optKessanShiwake0.TabIndex = 0
        Me.optKessanShiwake0.TabStop = True
        Me.optKessanShiwake0.Text = "含む"
        '
        'uclKessanShiwake
        '
        Me.uclKessanShiwake.Location = New System.Drawing.Point(4, 3)
        Me.uclKessanShiwake.Name = "uclKessanShiwake"
        Me.uclKessanShiwake.Size = New System.Drawing.Size(125, 24)
        Me.uclKessanShiwake.TabIndex = 0
        Me.uclKessanShiwake.TabStop = False
        Me.uclKessanShiwake.Text = "決算仕訳"
        '
        'gpbOutputProject
        '
        Me.gpbOutputProject.Controls.Add(Me.optOutputProject2)
        Me.gpbOutputProject.Controls.Add(Me.optOutputProject1)
        Me.gpbOutputProject.Controls.Add(Me.optOutputProject0)
        Me.gpbOutputProject.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance3.ForeColor = System.Drawing.Color.Blue
        Me.gpbOutputProject.HeaderAppearance = Appearance3
        Me.gpbOutputProject.Location = New System.Drawing.Point(488, 152)
        Me.gpbOutputProject.Name = "gpbOutputProject"
        Me.gpbOutputProject.Size = New System.Drawing.Size(352, 56)
        Me.gpbOutputProject.TabIndex = 6
        Me.gpbOutputProject.Text = "出力するプロジェクト"
        '
        'optOutputProject2
        '
        Me.optOutputProject2.Location = New System.Drawing.Point(184, 24)
        Me.optOutputProject2.Name = "optOutputProject2"
        Me.optOutputProject2.Size = New System.Drawing.Size(128, 24)
        Me.optOutputProject2.TabIndex = 2
        Me.optOutputProject2.Text = "プロジェクト指定"
        '
        'optOutputProject1
        '
        Me.optOutputProject1.Location = New System.Drawing.Point(88, 24)
        Me.optOutputProject1.Name = "optOutputProject1"
        Me.optOutputProject1.Size = New System.Drawing.Size(88, 24)
        Me.optOutputProject1.TabIndex = 1
        Me.optOutputProject1.Text = "範囲指定"
        '
        'optOutputProject0
        '
        Me.optOutputProject0.Checked = True
        Me.optOutputProject0.Location = New System.Drawing.Point(16, 24)
        Me.optOutputProject0.Name = "optOutputProject0"
        Me.optOutputProject0.Size = New System.Drawing.Size(56, 24)
        Me.optOutputProject0.TabIndex = 0
        Me.optOutputProject0.TabStop = True
        Me.optOutputProject0.Text = "全て"
        '
        'gpbProjectHanni
        '
        Me.gpbProjectHanni.Controls.Add(Me.uclFromProjectCode)
        Me.gpbProjectHanni.Controls.Add(Me.txtToProjectName)
        Me.gpbProjectHanni.Controls.Add(Me.lblFromTo)
        Me.gpbProjectHanni.Controls.Add(Me.txtFromProjectName)
        Me.gpbProjectHanni.Controls.Add(Me.uclToProjectCode)
        Me.gpbProjectHanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance4.ForeColor = System.Drawing.Color.Blue
        Me.gpbProjectHanni.HeaderAppearance = Appearance4
        Me.gpbProjectHanni.Location = New System.Drawing.Point(488, 216)
        Me.gpbProjectHanni.Name = "gpbProjectHanni"
        Me.gpbProjectHanni.Size = New System.Drawing.Size(488, 56)
        Me.gpbProjectHanni.TabIndex = 7
        Me.gpbProjectHanni.Text = "指定範囲"
        '
        'uclFromProjectCode
        '
        Me.uclFromProjectCode.BumonLevel = 0
        Me.uclFromProjectCode.GuideData = Nothing
        Me.uclFromProjectCode.IsHasseiBumon = False
        Me.uclFromProjectCode.IsKyotsuhiBumon = False
        Me.uclFromProjectCode.IsNinniShukeisaki = False
        Me.uclFromProjectCode.IsProject = True
        Me.uclFromProjectCode.Location = New System.Drawing.Point(16, 24)
        Me.uclFromProjectCode.MessageID = "Zai_Err_ProjectCode"
        Me.uclFromProjectCode.Modified = False
        Me.uclFromProjectCode.Name = "uclFromProjectCode"
        Me.uclFromProjectCode.Size = New System.Drawing.Size(40, 20)
        Me.uclFromProjectCode.TabIndex = 0
        '
        'txtToProjectName
        '
        Me.txtToProjectName.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtToProjectName.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtToProjectName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtToProjectName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToProjectName.Location = New System.Drawing.Point(303, 24)
        Me.txtToProjectName.Name = "txtToProjectName"
        Me.txtToProjectName.ReadOnly = True
        Me.txtToProjectName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtToProjectName.Size = New System.Drawing.Size(169, 20)
        Me.txtToProjectName.TabIndex = 2
        Me.txtToProjectName.TabStop = False
        Me.txtToProjectName.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'lblFromTo
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblFromTo.Appearance = Appearance5
        Me.lblFromTo.Location = New System.Drawing.Point(235, 24)
        Me.lblFromTo.Name = "lblFromTo"
        Me.lblFromTo.Size = New System.Drawing.Size(24, 20)
        Me.lblFromTo.TabIndex = 4
        Me.lblFromTo.Text = "～"
        '
        'txtFromProjectName
        '
        Me.txtFromProjectName.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFromProjectName.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtFromProjectName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFromProjectName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFromProjectName.Location = New System.Drawing.Point(55, 24)
        Me.txtFromProjectName.Name = "txtFromProjectName"
        Me.txtFromProjectName.ReadOnly = True
        Me.txtFromProjectName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFromProjectName.Size = New System.Drawing.Size(169, 20)
        Me.txtFromProjectName.TabIndex = 0
        Me.txtFromProjectName.TabStop = False
        Me.txtFromProjectName.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'uclToProjectCode
        '
        Me.uclToProjectCode.BumonLevel = 0
        Me.uclToProjectCode.GuideData = Nothing
        Me.uclToProjectCode.IsHasseiBumon = False
        Me.uclToProjectCode.IsKyotsuhiBumon = False
        Me.uclToProjectCode.IsNinniShukeisaki = False
        Me.uclToProjectCode.IsProject = True
        Me.uclToProjectCode.Location = New System.Drawing.Point(264, 24)
        Me.uclToProjectCode.MessageID = "Zai_Err_ProjectCode"
        Me.uclToProjectCode.Modified = False
        Me.uclToProjectCode.Name = "uclToProjectCode"
        Me.uclToProjectCode.Size = New System.Drawing.Size(40, 20)
        Me.uclToProjectCode.TabIndex = 1
        '
        'gpbShiteiProject
        '
        Me.gpbShiteiProject.Controls.Add(Me.lblProjectCode)
        Me.gpbShiteiProject.Controls.Add(Me.uclProjectCode8)
        Me.gpbShiteiProject.Controls.Add(Me.uclProjectCode7)
        Me.gpbShiteiProject.Controls.Add(Me.uclProjectCode6)
        Me.gpbShiteiProject.Controls.Add(Me.uclProjectCode5)
        Me.gpbShiteiProject.Controls.Add(Me.uclProjectCode4)
        Me.gpbShiteiProject.Controls.Add(Me.uclProjectCode3)
        Me.gpbShiteiProject.Controls.Add(Me.uclProjectCode2)
        Me.gpbShiteiProject.Controls.Add(Me.uclProjectCode1)
        Me.gpbShiteiProject.Controls.Add(Me.linProject)
        Me.gpbShiteiProject.Controls.Add(Me.lblHyojiName)
        Me.gpbShiteiProject.Controls.Add(Me.txtProjectName8)
        Me.gpbShiteiProject.Controls.Add(Me.txtProjectName7)
        Me.gpbShiteiProject.Controls.Add(Me.txtProjectName6)
        Me.gpbShiteiProject.Controls.Add(Me.txtProjectName5)
        Me.gpbShiteiProject.Controls.Add(Me.txtProjectName4)
        Me.gpbShiteiProject.Controls.Add(Me.txtProjectName3)
        Me.gpbShiteiProject.Controls.Add(Me.txtProjectName2)
        Me.gpbShiteiProject.Controls.Add(Me.txtProjectName1)
        Me.gpbShiteiProject.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance6.ForeColor = System.Drawing.Color.Blue
        Me.gpbShiteiProject.HeaderAppearance = Appearance6
        Me.gpbShiteiProject.Location = New System.Drawing.Point(736, 280)
        Me.gpbShiteiProject.Name = "gpbShiteiProject"
        Me.gpbShiteiProject.Size = New System.Drawing.Size(240, 210)
        Me.gpbShiteiProject.TabIndex = 8
        Me.gpbShiteiProject.Text = "プロジェクト指定"
        '
        'lblProjectCode
        '
        Appearance7.BackColor = System.Drawing.SystemColors.Control
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblProjectCode.Appearance = Appearance7
        Me.lblProjectCode.BorderStyleInner = CType(4, Infragistics.Win.UIElementBorderStyle)
        Me.lblProjectCode.Location = New System.Drawing.Point(16, 24)
        Me.lblProjectCode.Name = "lblProjectCode"
        Me.lblProjectCode.Size = New System.Drawing.Size(40, 20)
        Me.lblProjectCode.TabIndex = 137
        Me.lblProjectCode.Text = "ｺｰﾄﾞ"
        '
        'uclProjectCode8
        '
        Me.uclProjectCode8.BumonLevel = 0
        Me.uclProjectCode8.GuideData = Nothing
        Me.uclProjectCode8.IsHasseiBumon = False
        Me.uclProjectCode8.IsKyotsuhiBumon = False
        Me.uclProjectCode8.IsNinniShukeisaki = False
        Me.uclProjectCode8.IsProject = True
        Me.uclProjectCode8.Location = New System.Drawing.Point(16, 176)
        Me.uclProjectCode8.MessageID = "Zai_Err_ProjectCode"
        Me.uclProjectCode8.Modified = False
        Me.uclProjectCode8.Name = "uclProjectCode8"
        Me.uclProjectCode8.Size = New System.Drawing.Size(40, 20)
        Me.uclProjectCode8.TabIndex = 7
        '
        'uclProjectCode7
        '
        Me.uclProjectCode7.BumonLevel = 0
        Me.uclProjectCode7.GuideData = Nothing
        Me.uclProjectCode7.IsHasseiBumon = False
        Me.uclProjectCode7.IsKyotsuhiBumon = False
        Me.uclProjectCode7.IsNinniShukeisaki = False
        Me.uclProjectCode7.IsProject = True
        Me.uclProjectCode7.Location = New System.Drawing.Point(16, 157)
        Me.uclProjectCode7.MessageID = "Zai_Err_ProjectCode"
        Me.uclProjectCode7.Modified = False
        Me.uclProjectCode7.Name = "uclProjectCode7"
        Me.uclProjectCode7.Size = New System.Drawing.Size(40, 20)
        Me.uclProjectCode7.TabIndex = 6
        '
        'uclProjectCode6
        '
        Me.uclProjectCode6.BumonLevel = 0
        Me.uclProjectCode6.GuideData = Nothing
        Me.uclProjectCode6.IsHasseiBumon = False
        Me.uclProjectCode6.IsKyotsuhiBumon = False
        Me.uclProjectCode6.IsNinniShukeisaki = False
        Me.uclProjectCode6.IsProject = True
        Me.uclProjectCode6.Location = New System.Drawing.Point(16, 138)
        Me.uclProjectCode6.MessageID = "Zai_Err_ProjectCode"
        Me.uclProjectCode6.Modified = False
        Me.uclProjectCode6.Name = "uclProjectCode6"
        Me.uclProjectCode6.Size = New System.Drawing.Size(40, 20)
        Me.uclProjectCode6.TabIndex = 5
        '
        'uclProjectCode5
        '
        Me.uclProjectCode5.BumonLevel = 0
        Me.uclProjectCode5.GuideData = Nothing
        Me.uclProjectCode5.IsHasseiBumon = False
        Me.uclProjectCode5.IsKyotsuhiBumon = False
        Me.uclProjectCode5.IsNinniShukeisaki = False
        Me.uclProjectCode5.IsProject = True
        Me.uclProjectCode5.Location = New System.Drawing.Point(16, 119)
        Me.uclProjectCode5.MessageID = "Zai_Err_ProjectCode"
        Me.uclProjectCode5.Modified = False
        Me.uclProjectCode5.Name = "uclProjectCode5"
        Me.uclProjectCode5.Size = New System.Drawing.Size(40, 20)
        Me.uclProjectCode5.TabIndex = 4
        '
        'uclProjectCode4
        '
        Me.uclProjectCode4.BumonLevel = 0
        Me.uclProjectCode4.GuideData = Nothing
        Me.uclProjectCode4.IsHasseiBumon = False
        Me.uclProjectCode4.IsKyotsuhiBumon = False
        Me.uclProjectCode4.IsNinniShukeisaki = False
        Me.uclProjectCode4.IsProject = True
        Me.uclProjectCode4.Location = New System.Drawing.Point(16, 100)
        Me.uclProjectCode4.MessageID = "Zai_Err_ProjectCode"
        Me.uclProjectCode4.Modified = False
        Me.uclProjectCode4.Name = "uclProjectCode4"
        Me.uclProjectCode4.Size = New System.Drawing.Size(40, 20)
        Me.uclProjectCode4.TabIndex = 3
        '
        'uclProjectCode3
        '
        Me.uclProjectCode3.BumonLevel = 0
        Me.uclProjectCode3.GuideData = Nothing
        Me.uclProjectCode3.IsHasseiBumon = False
        Me.uclProjectCode3.IsKyotsuhiBumon = False
        Me.uclProjectCode3.IsNinniShukeisaki = False
        Me.uclProjectCode3.IsProject = True
        Me.uclProjectCode3.Location = New System.Drawing.Point(16, 81)
        Me.uclProjectCode3.MessageID = "Zai_Err_ProjectCode"
        Me.uclProjectCode3.Modified = False
        Me.uclProjectCode3.Name = "uclProjectCode3"
        Me.uclProjectCode3.Size = New System.Drawing.Size(40, 20)
        Me.uclProjectCode3.TabIndex = 2
        '
        'uclProjectCode2
        '
        Me.uclProjectCode2.BumonLevel = 0
        Me.uclProjectCode2.GuideData = Nothing
        Me.uclProjectCode2.IsHasseiBumon = False
        Me.uclProjectCode2.IsKyotsuhiBumon = False
        Me.uclProjectCode2.IsNinniShukeisaki = False
        Me.uclProjectCode2.IsProject = True
        Me.uclProjectCode2.Location = New System.Drawing.Point(16, 62)
        Me.uclProjectCode2.MessageID = "Zai_Err_ProjectCode"
        Me.uclProjectCode2.Modified = False
        Me.uclProjectCode2.Name = "uclProjectCode2"
        Me.uclProjectCode2.Size = New System.Drawing.Size(40, 20)
        Me.uclProjectCode2.TabIndex = 1
        '
        'uclProjectCode1
        '
        Me.uclProjectCode1.BumonLevel = 0
        Me.uclProjectCode1.GuideData = Nothing
        Me.uclProjectCode1.IsHasseiBumon = False
        Me.uclProjectCode1.IsKyotsuhiBumon = False
        Me.uclProjectCode1.IsNinniShukeisaki = False
        Me.uclProjectCode1.IsProject = True
        Me.uclProjectCode1.Location = New System.Drawing.Point(16, 43)
        Me.uclProjectCode1.MessageID = "Zai_Err_ProjectCode"
        Me.uclProjectCode1.Modified = False
        Me.uclProjectCode1.Name = "uclProjectCode1"
        Me.uclProjectCode1.Size = New System.Drawing.Size(40, 20)
        Me.uclProjectCode1.TabIndex = 0
        '
        'linProject
        '
        Me.linProject.LineColor = System.Drawing.SystemColors.ControlDark
        Me.linProject.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.linProject.Location = New System.Drawing.Point(55, 25)
        Me.linProject.Name = "linProject"
        Me.linProject.Size = New System.Drawing.Size(1, 18)
        Me.linProject.TabIndex = 148
        Me.linProject.TabStop = False
        '
        'lblHyojiName
        '
        Appearance8.BackColor = System.Drawing.SystemColors.Control
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblHyojiName.Appearance = Appearance8
        Me.lblHyojiName.BorderStyleInner = CType(4, Infragistics.Win.UIElementBorderStyle)
        Me.lblHyojiName.Location = New System.Drawing.Point(55, 24)
        Me.lblHyojiName.Name = "lblHyojiName"
        Me.lblHyojiName.Size = New System.Drawing.Size(169, 20)
        Me.lblHyojiName.TabIndex = 139
        Me.lblHyojiName.Text = "プロジェクト名称"
        '
        'txtProjectName8
        '
        Me.txtProjectName8.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtProjectName8.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtProjectName8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtProjectName8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtProjectName8.Location = New System.Drawing.Point(55, 176)
        Me.txtProjectName8.Name = "txtProjectName8"
        Me.txtProjectName8.ReadOnly = True
        Me.txtProjectName8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtProjectName8.Size = New System.Drawing.Size(169, 20)
        Me.txtProjectName8.TabIndex = 7
        Me.txtProjectName8.TabStop = False
        Me.txtProjectName8.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'txtProjectName7
        '
        Me.txtProjectName7.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtProjectName7.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtProjectName7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtProjectName7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtProjectName7.Location = New System.Drawing.Point(55, 157)
        Me.txtProjectName7.Name = "txtProjectName7"
        Me.txtProjectName7.ReadOnly = True
        Me.txtProjectName7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtProjectName7.Size = New System.Drawing.Size(169, 20)
        Me.txtProjectName7.TabIndex = 6
        Me.txtProjectName7.TabStop = False
        Me.txtProjectName7.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'txtProjectName6
        '
        Me.txtProjectName6.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtProjectName6.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtProjectName6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtProjectName6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtProjectName6.Location = New System.Drawing.Point(55, 138)
        Me.txtProjectName6.Name = "txtProjectName6"
        Me.txtProjectName6.ReadOnly = True
        Me.txtProjectName6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtProjectName6.Size = New System.Drawing.Size(169, 20)
        Me.txtProjectName6.TabIndex = 5
        Me.txtProjectName6.TabStop = False
        Me.txtProjectName6.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'txtProjectName5
        '
        Me.txtProjectName5.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtProjectName5.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtProjectName5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtProjectName5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtProjectName5.Location = New System.Drawing.Point(55, 119)
        Me.txtProjectName5.Name = "txtProjectName5"
        Me.txtProjectName5.ReadOnly = True
        Me.txtProjectName5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtProjectName5.Size = New System.Drawing.Size(169, 20)
        Me.txtProjectName5.TabIndex = 4
        Me.txtProjectName5.TabStop = False
        Me.txtProjectName5.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'txtProjectName4
        '
        Me.txtProjectName4.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtProjectName4.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtProjectName4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtProjectName4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtProjectName4.Location = New System.Drawing.Point(55, 100)
        Me.txtProjectName4.Name = "txtProjectName4"
        Me.txtProjectName4.ReadOnly = True
        Me.txtProjectName4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtProjectName4.Size = New System.Drawing.Size(169, 20)
        Me.txtProjectName4.TabIndex = 3
        Me.txtProjectName4.TabStop = False
        Me.txtProjectName4.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'txtProjectName3
        '
        Me.txtProjectName3.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtProjectName3.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtProjectName3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtProjectName3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtProjectName3.Location = New System.Drawing.Point(55, 81)
        Me.txtProjectName3.Name = "txtProjectName3"
        Me.txtProjectName3.ReadOnly = True
        Me.txtProjectName3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtProjectName3.Size = New System.Drawing.Size(169, 20)
        Me.txtProjectName3.TabIndex = 2
        Me.txtProjectName3.TabStop = False
        Me.txtProjectName3.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'txtProjectName2
        '
        Me.txtProjectName2.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtProjectName2.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtProjectName2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtProjectName2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtProjectName2.Location = New System.Drawing.Point(55, 62)
        Me.txtProjectName2.Name = "txtProjectName2"
        Me.txtProjectName2.ReadOnly = True
        Me.txtProjectName2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtProjectName2.Size = New System.Drawing.Size(169, 20)
        Me.txtProjectName2.TabIndex = 1
        Me.txtProjectName2.TabStop = False
        Me.txtProjectName2.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'txtProjectName1
        '
        Me.txtProjectName1.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtProjectName1.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtProjectName1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtProjectName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtProjectName1.Location = New System.Drawing.Point(55, 43)
        Me.txtProjectName1.Name = "txtProjectName1"
        Me.txtProjectName1.ReadOnly = True
        Me.txtProjectName1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtProjectName1.Size = New System.Drawing.Size(169, 20)
        Me.txtProjectName1.TabIndex = 0
        Me.txtProjectName1.TabStop = False
        Me.txtProjectName1.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'pnlKingakuTanni
        '
        Me.pnlKingakuTanni.Controls.Add(Me.optKingakuTanni1)
        Me.pnlKingakuTanni.Controls.Add(Me.optKingakuTanni0)
        Me.pnlKingakuTanni.Controls.Add(Me.uclKingakuTanni)
        Me.pnlKingakuTanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlKingakuTanni.Location = New System.Drawing.Point(5, 272)
        Me.pnlKingakuTanni.Name = "pnlKingakuTanni"
        Me.pnlKingakuTanni.Size = New System.Drawing.Size(480, 28)
        Me.pnlKingakuTanni.TabIndex = 5
        '
        'optKingakuTanni1
        '
        Me.optKingakuTanni1.Location = New System.Drawing.Point(216, 3)
        Me.optKingakuTanni1.Name = "optKingakuTanni1"
        Me.optKingakuTanni1.Size = New System.Drawing.Size(56, 24)
        Me.optKingakuTanni1.TabIndex = 1
        Me.optKingakuTanni1.Text = "千円"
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
        'uclKingakuTanni
        '
        Me.uclKingakuTanni.Location = New System.Drawing.Point(4, 3)
        Me.uclKingakuTanni.Name = "uclKingakuTanni"
        Me.uclKingakuTanni.Size = New System.Drawing.Size(125, 24)
        Me.uclKingakuTanni.TabIndex = 0
        Me.uclKingakuTanni.TabStop = False
        Me.uclKingakuTanni.Text = "金額単位"
        '
        'frmZaiPjRengetsuOutput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.gpbShiteiProject)
        Me.Controls.Add(Me.gpbProjectHanni)
        Me.Controls.Add(Me.pnlKingakuTanni)
        Me.Controls.Add(Me.gpbOutputProject)
        Me.Controls.Add(Me.pnlKessanShiwake)
        Me.Controls.Add(Me.pnlOutputMonth)
        Me.Etc1Caption = "部数"
        Me.Etc1Visible = True
        Me.GroupCode = New String() {"BmMotocho"}
        Me.HikaeVisible = False
        Me.JimushoHikaeVisible = False
        Me.JumenVisible = False
        Me.Name = "frmZaiPjRengetsuOutput"
        Me.OutputOrderDirection = Jalnorex.Ixvorio.Framework.Report.Engine.frmFwkPrintShijiBase.Direction.Descending
        Me.TeishutsuVisible = False
        Me.Text = "プロジェクト原価連月表出力"
        Me.UseProgress = True
        Me.Controls.SetChildIndex(Me.pnlMyNumber, 0)
        Me.Controls.SetChildIndex(Me.JalnorexPanel2, 0)
        Me.Controls.SetChildIndex(Me.JalnorexPanel1, 0)
        Me.Controls.SetChildIndex(Me.btnAllClear, 0)
        Me.Controls.SetChildIndex(Me.pnlDuplex, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputShurui, 0)
        Me.Controls.SetChildIndex(Me.JalnorexGroupBox1, 0)
        Me.Controls.SetChildIndex(Me.pnlPrintShurui, 0)
        Me.Controls.SetChildIndex(Me.uclHeader, 0)
        Me.Controls.SetChildIndex(Me.btnAllSelect, 0)
        Me.Controls.SetChildIndex(Me.JalnorexStatusBar1, 0)
        Me.Controls.SetChildIndex(Me.uclFunction, 0)
        Me.Controls.SetChildIndex(Me.JalnorexFixGuide1, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputMonth, 0)
        Me.Controls.SetChildIndex(Me.pnlKessanShiwake, 0)
        Me.Controls.SetChildIndex(Me.gpbOutputProject, 0)
        Me.Controls.SetChildIndex(Me.pnlKingakuTanni, 0)
        Me.Controls.SetChildIndex(Me.gpbProjectHanni, 0)
        Me.Controls.SetChildIndex(Me.gpbShiteiProject, 0)
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDuplex.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.pnlMyNumber.ResumeLayout(False)
        Me.pnlOutputMonth.ResumeLayout(False)
        Me.pnlKessanShiwake.ResumeLayout(False)
        CType(Me.gpbOutputProject, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbOutputProject.ResumeLayout(False)
        CType(Me.gpbProjectHanni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbProjectHanni.ResumeLayout(False)
        CType(Me.txtToProjectName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFromProjectName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbShiteiProject, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShiteiProject.ResumeLayout(False)
        CType(Me.txtProjectName8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProjectName7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProjectName6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProjectName5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProjectName4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProjectName3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProjectName2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProjectName1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKingakuTanni.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlOutputMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents uclOutputMonth As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclFromOutputMonth As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor

    Friend WithEvents pnlKessanShiwake As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optKessanShiwake1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKessanShiwake0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKessanShiwake As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon

    Friend WithEvents lblHyojiName As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents pnlKingakuTanni As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optKingakuTanni1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKingakuTanni0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKingakuTanni As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents gpbOutputProject As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbProjectHanni As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbShiteiProject As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblFromOutputMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents optOutputProject2 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputProject1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputProject0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents txtToProjectName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtFromProjectName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblProjectCode As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtProjectName3 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtProjectName2 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtProjectName1 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtProjectName8 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtProjectName7 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtProjectName6 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtProjectName5 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtProjectName4 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents uclProjectCode1 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents uclProjectCode2 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents uclProjectCode3 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents uclProjectCode4 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents uclProjectCode5 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents uclProjectCode6 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents uclProjectCode7 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents uclProjectCode8 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents uclFromProjectCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents uclToProjectCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents lblFromTo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents linProject As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
End Class
