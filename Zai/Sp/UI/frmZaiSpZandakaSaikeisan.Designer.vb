<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiSpZandakaSaikeisan
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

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

    Friend WithEvents gpbJigyoNendo As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblFromJigyoNendo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblToJigyoNendo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblShiwakeInputKaishiTsuki As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclShiwakeInputKaishiTsuki As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclShimebi As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclJigyoNendo As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblStartMonth2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclStartMonth As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents lblShiwakeInputKaishiTsukiTanni As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoNendoFromTo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblStartMonthSetsumei As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclStartMonth1 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblShimebiMonthTanni As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblShimebiMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblShimebiDayTanni As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblShimebiDay As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiSpZandakaSaikeisan))
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.gpbJigyoNendo = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.lblShimebiDayTanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShimebiDay = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.uclShiwakeInputKaishiTsuki = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclShimebi = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclJigyoNendo = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.lblShiwakeInputKaishiTsukiTanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShimebiMonthTanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShiwakeInputKaishiTsuki = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShimebiMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblToJigyoNendo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblJigyoNendoFromTo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFromJigyoNendo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblStartMonthSetsumei = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblStartMonth2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.uclStartMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
        Me.uclStartMonth1 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        CType(Me.gpbJigyoNendo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbJigyoNendo.SuspendLayout()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'staBaseStatusBar
        '
        Me.staBaseStatusBar.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "開始"
        Me.uclBaseFunction.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.FixGuideString = resources.GetString("uclBaseFixGuide.FixGuideString")
        Me.uclBaseFixGuide.UseConfirmArea = False
        '
        'gpbJigyoNendo
        '
        Me.gpbJigyoNendo.Controls.Add(Me.lblShimebiDayTanni)
        Me.gpbJigyoNendo.Controls.Add(Me.lblShimebiDay)
        Me.gpbJigyoNendo.Controls.Add(Me.uclShiwakeInputKaishiTsuki)
        Me.gpbJigyoNendo.Controls.Add(Me.uclShimebi)
        Me.gpbJigyoNendo.Controls.Add(Me.uclJigyoNendo)
        Me.gpbJigyoNendo.Controls.Add(Me.lblShiwakeInputKaishiTsukiTanni)
        Me.gpbJigyoNendo.Controls.Add(Me.lblShimebiMonthTanni)
        Me.gpbJigyoNendo.Controls.Add(Me.lblShiwakeInputKaishiTsuki)
        Me.gpbJigyoNendo.Controls.Add(Me.lblShimebiMonth)
        Me.gpbJigyoNendo.Controls.Add(Me.lblToJigyoNendo)
        Me.gpbJigyoNendo.Controls.Add(Me.lblJigyoNendoFromTo)
        Me.gpbJigyoNendo.Controls.Add(Me.lblFromJigyoNendo)
        Me.gpbJigyoNendo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbJigyoNendo.HeaderAppearance = Appearance2
        Me.gpbJigyoNendo.Location = New System.Drawing.Point(16, 48)
        Me.gpbJigyoNendo.Name = "gpbJigyoNendo"
        Me.gpbJigyoNendo.Size = New System.Drawing.Size(580, 115)
        Me.gpbJigyoNendo.TabIndex = 5
        Me.gpbJigyoNendo.Text = "顧問先情報"
        '
        'lblShimebiDayTanni
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblShimebiDayTanni.Appearance = Appearance3
        Me.lblShimebiDayTanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShimebiDayTanni.Location = New System.Drawing.Point(297, 54)
        Me.lblShimebiDayTanni.Name = "lblShimebiDayTanni"
        Me.lblShimebiDayTanni.Size = New System.Drawing.Size(20, 20)
        Me.lblShimebiDayTanni.TabIndex = 14
        Me.lblShimebiDayTanni.Text = "日"
        '
        'lblShimebiDay
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblShimebiDay.Appearance = Appearance5
        Me.lblShimebiDay.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShimebiDay.Location = New System.Drawing.Point(272, 54)
        Me.lblShimebiDay.Name = "lblShimebiDay"
        Me.lblShimebiDay.Size = New System.Drawing.Size(25, 20)
        Me.lblShimebiDay.TabIndex = 13
        '
        'uclShiwakeInputKaishiTsuki
        '
        Me.uclShiwakeInputKaishiTsuki.Location = New System.Drawing.Point(16, 84)
        Me.uclShiwakeInputKaishiTsuki.Name = "uclShiwakeInputKaishiTsuki"
        Me.uclShiwakeInputKaishiTsuki.Size = New System.Drawing.Size(176, 20)
        Me.uclShiwakeInputKaishiTsuki.TabIndex = 12
        Me.uclShiwakeInputKaishiTsuki.TabStop = False
        Me.uclShiwakeInputKaishiTsuki.Text = "仕訳伝票入力開始月"
        '
        'uclShimebi
        '
        Me.uclShimebi.Location = New System.Drawing.Point(16, 54)
        Me.uclShimebi.Name = "uclShimebi"
        Me.uclShimebi.Size = New System.Drawing.Size(176, 20)
        Me.uclShimebi.TabIndex = 11
        Me.uclShimebi.TabStop = False
        Me.uclShimebi.Text = "締日  "
        '
        'uclJigyoNendo
        '
        Me.uclJigyoNendo.Location = New System.Drawing.Point(16, 24)
        Me.uclJigyoNendo.Name = "uclJigyoNendo"
        Me.uclJigyoNendo.Size = New System.Drawing.Size(176, 20)
        Me.uclJigyoNendo.TabIndex = 10
        Me.uclJigyoNendo.TabStop = False
        Me.uclJigyoNendo.Text = "事業年度（自）～（至）"
        '
        'lblShiwakeInputKaishiTsukiTanni
        '
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblShiwakeInputKaishiTsukiTanni.Appearance = Appearance8
        Me.lblShiwakeInputKaishiTsukiTanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiwakeInputKaishiTsukiTanni.Location = New System.Drawing.Point(240, 84)
        Me.lblShiwakeInputKaishiTsukiTanni.Name = "lblShiwakeInputKaishiTsukiTanni"
        Me.lblShiwakeInputKaishiTsukiTanni.Size = New System.Drawing.Size(20, 20)
        Me.lblShiwakeInputKaishiTsukiTanni.TabIndex = 9
        Me.lblShiwakeInputKaishiTsukiTanni.Text = "月"
        '
        'lblShimebiMonthTanni
        '
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblShimebiMonthTanni.Appearance = Appearance9
        Me.lblShimebiMonthTanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShimebiMonthTanni.Location = New System.Drawing.Point(240, 54)
        Me.lblShimebiMonthTanni.Name = "lblShimebiMonthTanni"
        Me.lblShimebiMonthTanni.Size = New System.Drawing.Size(20, 20)
        Me.lblShimebiMonthTanni.TabIndex = 8
        Me.lblShimebiMonthTanni.Text = "月"
        '
        'lblShiwakeInputKaishiTsuki
        '
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblShiwakeInputKaishiTsuki.Appearance = Appearance11
        Me.lblShiwakeInputKaishiTsuki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiwakeInputKaishiTsuki.Location = New System.Drawing.Point(215, 84)
        Me.lblShiwakeInputKaishiTsuki.Name = "lblShiwakeInputKaishiTsuki"
        Me.lblShiwakeInputKaishiTsuki.Size = New System.Drawing.Size(25, 20)
        Me.lblShiwakeInputKaishiTsuki.TabIndex = 7
        '
        'lblShimebiMonth
        '
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblShimebiMonth.Appearance = Appearance10
        Me.lblShimebiMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShimebiMonth.Location = New System.Drawing.Point(215, 54)
        Me.lblShimebiMonth.Name = "lblShimebiMonth"
        Me.lblShimebiMonth.Size = New System.Drawing.Size(25, 20)
        Me.lblShimebiMonth.TabIndex = 5
        '
        'lblToJigyoNendo
        '
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblToJigyoNendo.Appearance = Appearance12
        Me.lblToJigyoNendo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToJigyoNendo.Location = New System.Drawing.Point(405, 24)
        Me.lblToJigyoNendo.Name = "lblToJigyoNendo"
        Me.lblToJigyoNendo.Size = New System.Drawing.Size(160, 20)
        Me.lblToJigyoNendo.TabIndex = 3
        '
        'lblJigyoNendoFromTo
        '
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblJigyoNendoFromTo.Appearance = Appearance13
        Me.lblJigyoNendoFromTo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoNendoFromTo.Location = New System.Drawing.Point(375, 24)
        Me.lblJigyoNendoFromTo.Name = "lblJigyoNendoFromTo"
        Me.lblJigyoNendoFromTo.Size = New System.Drawing.Size(20, 20)
        Me.lblJigyoNendoFromTo.TabIndex = 2
        Me.lblJigyoNendoFromTo.Text = "～"
        '
        'lblFromJigyoNendo
        '
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblFromJigyoNendo.Appearance = Appearance14
        Me.lblFromJigyoNendo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFromJigyoNendo.Location = New System.Drawing.Point(215, 24)
        Me.lblFromJigyoNendo.Name = "lblFromJigyoNendo"
        Me.lblFromJigyoNendo.Size = New System.Drawing.Size(160, 20)
        Me.lblFromJigyoNendo.TabIndex = 1
        '
        'lblStartMonthSetsumei
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblStartMonthSetsumei.Appearance = Appearance1
        Me.lblStartMonthSetsumei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblStartMonthSetsumei.Location = New System.Drawing.Point(16, 178)
        Me.lblStartMonthSetsumei.Name = "lblStartMonthSetsumei"
        Me.lblStartMonthSetsumei.Size = New System.Drawing.Size(504, 20)
        Me.lblStartMonthSetsumei.TabIndex = 6
        Me.lblStartMonthSetsumei.Text = "入力した伝票仕訳より各勘定科目、補助科目及び部門への集計をおこないます。"
        '
        'lblStartMonth2
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblStartMonth2.Appearance = Appearance4
        Me.lblStartMonth2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblStartMonth2.Location = New System.Drawing.Point(160, 210)
        Me.lblStartMonth2.Name = "lblStartMonth2"
        Me.lblStartMonth2.Size = New System.Drawing.Size(45, 20)
        Me.lblStartMonth2.TabIndex = 7
        Me.lblStartMonth2.Text = "月から"
        '
        'uclStartMonth
        '
        Me.uclStartMonth.GuideData = Nothing
        Me.uclStartMonth.Location = New System.Drawing.Point(136, 210)
        Me.uclStartMonth.Modified = False
        Me.uclStartMonth.Name = "uclStartMonth"
        Me.uclStartMonth.ShiwakeStartCheck = True
        Me.uclStartMonth.Size = New System.Drawing.Size(24, 20)
        Me.uclStartMonth.TabIndex = 1
        Me.uclStartMonth.Value = Nothing
        '
        'uclStartMonth1
        '
        Me.uclStartMonth1.Location = New System.Drawing.Point(32, 210)
        Me.uclStartMonth1.Name = "uclStartMonth1"
        Me.uclStartMonth1.Size = New System.Drawing.Size(96, 20)
        Me.uclStartMonth1.TabIndex = 61
        Me.uclStartMonth1.TabStop = False
        Me.uclStartMonth1.Text = "計算開始月"
        '
        'frmZaiSpZandakaSaikeisan
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.uclStartMonth1)
        Me.Controls.Add(Me.uclStartMonth)
        Me.Controls.Add(Me.lblStartMonth2)
        Me.Controls.Add(Me.lblStartMonthSetsumei)
        Me.Controls.Add(Me.gpbJigyoNendo)
        Me.Name = "frmZaiSpZandakaSaikeisan"
        Me.SubModeUseExclusionUserID = True
        Me.Text = "残高再計算"
        Me.UseConfirmArea = False
        Me.UseExclusion = True
        Me.Controls.SetChildIndex(Me.gpbJigyoNendo, 0)
        Me.Controls.SetChildIndex(Me.lblStartMonthSetsumei, 0)
        Me.Controls.SetChildIndex(Me.lblStartMonth2, 0)
        Me.Controls.SetChildIndex(Me.uclStartMonth, 0)
        Me.Controls.SetChildIndex(Me.uclStartMonth1, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        CType(Me.gpbJigyoNendo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbJigyoNendo.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
