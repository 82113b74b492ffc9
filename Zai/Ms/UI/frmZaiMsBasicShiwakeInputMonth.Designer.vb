<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiMsBasicShiwakeInputMonth
    Inherits Framework.UI.TreePageBase2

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

    Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
    Friend WithEvents lblShiwakeInputKaishiTsukiTanni As Framework.UI.JalnorexLabel
    Friend WithEvents uclFixGuide As Framework.UI.JalnorexFixGuide
    Friend WithEvents gpbJigyoNendo As Framework.UI.JalnorexGroupBox
    Friend WithEvents uclJigyoNendo As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblFromJigyoNendo As Framework.UI.JalnorexLabel
    Friend WithEvents lblToJigyoNendo As Framework.UI.JalnorexLabel
    Friend WithEvents uclShimebi As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblShimebiMonth As Framework.UI.JalnorexLabel
    Friend WithEvents lblShimebiMonthTanni As Framework.UI.JalnorexLabel
    Friend WithEvents lblShimebiDay As Framework.UI.JalnorexLabel
    Friend WithEvents lblShimebiDayTanni As Framework.UI.JalnorexLabel
    Friend WithEvents uclShiwakeInputKaishiTsukiTitle As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblFromTo As Framework.UI.JalnorexLabel
    Friend WithEvents uclShiwakeInputKaishiTsuki As Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents lblGyoshu As Framework.UI.JalnorexLabel
    Friend WithEvents lblKamokuTaikei As Framework.UI.JalnorexLabel
    Friend WithEvents uclKamokuTaikei As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclGyoshu As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclKamokuTaikeiName As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblKamokuTaikeiName As Framework.UI.JalnorexLabel

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.lblTitle = New Framework.UI.JalnorexLabel
        Me.lblShiwakeInputKaishiTsukiTanni = New Framework.UI.JalnorexLabel
        Me.uclFixGuide = New Framework.UI.JalnorexFixGuide
        Me.gpbJigyoNendo = New Framework.UI.JalnorexGroupBox
        Me.lblShimebiDayTanni = New Framework.UI.JalnorexLabel
        Me.lblShimebiDay = New Framework.UI.JalnorexLabel
        Me.lblShimebiMonthTanni = New Framework.UI.JalnorexLabel
        Me.lblShimebiMonth = New Framework.UI.JalnorexLabel
        Me.uclShimebi = New Fw.UI.ZaiFwEqualLayoutWithColon
        Me.lblToJigyoNendo = New Framework.UI.JalnorexLabel
        Me.lblFromTo = New Framework.UI.JalnorexLabel
        Me.lblFromJigyoNendo = New Framework.UI.JalnorexLabel
        Me.uclJigyoNendo = New Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclShiwakeInputKaishiTsukiTitle = New Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclShiwakeInputKaishiTsuki = New Fw.UI.ZaiFwTsukiAppointTextEditor
        Me.lblGyoshu = New Framework.UI.JalnorexLabel
        Me.lblKamokuTaikei = New Framework.UI.JalnorexLabel
        Me.uclKamokuTaikei = New Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclGyoshu = New Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclKamokuTaikeiName = New Fw.UI.ZaiFwEqualLayoutWithColon
        Me.lblKamokuTaikeiName = New Framework.UI.JalnorexLabel
        CType(Me.gpbJigyoNendo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbJigyoNendo.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.MoveShiftEnter = True
        Me.btnAffirmation.TabIndex = 2
        '
        'lblTitle
        '
        appearance1.TextVAlignAsString = "Middle"
        Me.lblTitle.Appearance = appearance1
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(150, 20)
        Me.lblTitle.TabIndex = 60
        Me.lblTitle.Text = "仕訳入力開始月設定"
        '
        'lblShiwakeInputKaishiTsukiTanni
        '
        appearance6.TextVAlignAsString = "Middle"
        Me.lblShiwakeInputKaishiTsukiTanni.Appearance = appearance6
        Me.lblShiwakeInputKaishiTsukiTanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiwakeInputKaishiTsukiTanni.Location = New System.Drawing.Point(225, 149)
        Me.lblShiwakeInputKaishiTsukiTanni.Name = "lblShiwakeInputKaishiTsukiTanni"
        Me.lblShiwakeInputKaishiTsukiTanni.Size = New System.Drawing.Size(56, 20)
        Me.lblShiwakeInputKaishiTsukiTanni.TabIndex = 64
        Me.lblShiwakeInputKaishiTsukiTanni.Text = "月より"
        '
        'uclFixGuide
        '
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 520)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 65
        Me.uclFixGuide.TabStop = False
        '
        'gpbJigyoNendo
        '
        appearance7.TextHAlignAsString = "Right"
        appearance7.TextVAlignAsString = "Middle"
        Me.gpbJigyoNendo.Appearance = appearance7
        Me.gpbJigyoNendo.Controls.Add(Me.lblShimebiDayTanni)
        Me.gpbJigyoNendo.Controls.Add(Me.lblShimebiDay)
        Me.gpbJigyoNendo.Controls.Add(Me.lblShimebiMonthTanni)
        Me.gpbJigyoNendo.Controls.Add(Me.lblShimebiMonth)
        Me.gpbJigyoNendo.Controls.Add(Me.uclShimebi)
        Me.gpbJigyoNendo.Controls.Add(Me.lblToJigyoNendo)
        Me.gpbJigyoNendo.Controls.Add(Me.lblFromTo)
        Me.gpbJigyoNendo.Controls.Add(Me.lblFromJigyoNendo)
        Me.gpbJigyoNendo.Controls.Add(Me.uclJigyoNendo)
        Me.gpbJigyoNendo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance8.ForeColor = System.Drawing.Color.Blue
        Me.gpbJigyoNendo.HeaderAppearance = appearance8
        Me.gpbJigyoNendo.Location = New System.Drawing.Point(24, 32)
        Me.gpbJigyoNendo.Name = "gpbJigyoNendo"
        Me.gpbJigyoNendo.Size = New System.Drawing.Size(432, 96)
        Me.gpbJigyoNendo.TabIndex = 67
        Me.gpbJigyoNendo.Text = "事業年度"
        '
        'lblShimebiDayTanni
        '
        appearance17.TextVAlignAsString = "Middle"
        Me.lblShimebiDayTanni.Appearance = appearance17
        Me.lblShimebiDayTanni.Location = New System.Drawing.Point(179, 62)
        Me.lblShimebiDayTanni.Name = "lblShimebiDayTanni"
        Me.lblShimebiDayTanni.Size = New System.Drawing.Size(20, 20)
        Me.lblShimebiDayTanni.TabIndex = 8
        Me.lblShimebiDayTanni.Text = "日"
        '
        'lblShimebiDay
        '
        appearance10.TextHAlignAsString = "Right"
        appearance10.TextVAlignAsString = "Middle"
        Me.lblShimebiDay.Appearance = appearance10
        Me.lblShimebiDay.Location = New System.Drawing.Point(159, 62)
        Me.lblShimebiDay.Name = "lblShimebiDay"
        Me.lblShimebiDay.Size = New System.Drawing.Size(22, 20)
        Me.lblShimebiDay.TabIndex = 7
        '
        'lblShimebiMonthTanni
        '
        appearance11.TextVAlignAsString = "Middle"
        Me.lblShimebiMonthTanni.Appearance = appearance11
        Me.lblShimebiMonthTanni.Location = New System.Drawing.Point(129, 62)
        Me.lblShimebiMonthTanni.Name = "lblShimebiMonthTanni"
        Me.lblShimebiMonthTanni.Size = New System.Drawing.Size(20, 20)
        Me.lblShimebiMonthTanni.TabIndex = 6
        Me.lblShimebiMonthTanni.Text = "月"
        '
        'lblShimebiMonth
        '
        appearance12.TextHAlignAsString = "Right"
        appearance12.TextVAlignAsString = "Middle"
        Me.lblShimebiMonth.Appearance = appearance12
        Me.lblShimebiMonth.Location = New System.Drawing.Point(109, 62)
        Me.lblShimebiMonth.Name = "lblShimebiMonth"
        Me.lblShimebiMonth.Size = New System.Drawing.Size(22, 20)
        Me.lblShimebiMonth.TabIndex = 5
        '
        'uclShimebi
        '
        Me.uclShimebi.Location = New System.Drawing.Point(16, 62)
        Me.uclShimebi.Name = "uclShimebi"
        Me.uclShimebi.Size = New System.Drawing.Size(85, 20)
        Me.uclShimebi.TabIndex = 4
        Me.uclShimebi.TabStop = False
        Me.uclShimebi.Text = "締日"
        '
        'lblToJigyoNendo
        '
        appearance13.TextVAlignAsString = "Middle"
        Me.lblToJigyoNendo.Appearance = appearance13
        Me.lblToJigyoNendo.Location = New System.Drawing.Point(278, 24)
        Me.lblToJigyoNendo.Name = "lblToJigyoNendo"
        Me.lblToJigyoNendo.Size = New System.Drawing.Size(144, 20)
        Me.lblToJigyoNendo.TabIndex = 3
        '
        'lblFromTo
        '
        appearance14.TextVAlignAsString = "Middle"
        Me.lblFromTo.Appearance = appearance14
        Me.lblFromTo.Location = New System.Drawing.Point(248, 24)
        Me.lblFromTo.Name = "lblFromTo"
        Me.lblFromTo.Size = New System.Drawing.Size(20, 20)
        Me.lblFromTo.TabIndex = 2
        Me.lblFromTo.Text = "～"
        '
        'lblFromJigyoNendo
        '
        appearance15.TextVAlignAsString = "Middle"
        Me.lblFromJigyoNendo.Appearance = appearance15
        Me.lblFromJigyoNendo.Location = New System.Drawing.Point(102, 24)
        Me.lblFromJigyoNendo.Name = "lblFromJigyoNendo"
        Me.lblFromJigyoNendo.Size = New System.Drawing.Size(144, 20)
        Me.lblFromJigyoNendo.TabIndex = 1
        '
        'uclJigyoNendo
        '
        Me.uclJigyoNendo.Location = New System.Drawing.Point(16, 24)
        Me.uclJigyoNendo.Name = "uclJigyoNendo"
        Me.uclJigyoNendo.Size = New System.Drawing.Size(85, 20)
        Me.uclJigyoNendo.TabIndex = 0
        Me.uclJigyoNendo.TabStop = False
        Me.uclJigyoNendo.Text = "事業年度"
        '
        'uclShiwakeInputKaishiTsukiTitle
        '
        Me.uclShiwakeInputKaishiTsukiTitle.Location = New System.Drawing.Point(32, 149)
        Me.uclShiwakeInputKaishiTsukiTitle.Name = "uclShiwakeInputKaishiTsukiTitle"
        Me.uclShiwakeInputKaishiTsukiTitle.Size = New System.Drawing.Size(160, 20)
        Me.uclShiwakeInputKaishiTsukiTitle.TabIndex = 68
        Me.uclShiwakeInputKaishiTsukiTitle.TabStop = False
        Me.uclShiwakeInputKaishiTsukiTitle.Text = "仕訳伝票入力開始月"
        '
        'uclShiwakeInputKaishiTsuki
        '
        Me.uclShiwakeInputKaishiTsuki.GuideData = Nothing
        Me.uclShiwakeInputKaishiTsuki.IsDrawGuideFlg = False
        Me.uclShiwakeInputKaishiTsuki.Location = New System.Drawing.Point(195, 148)
        Me.uclShiwakeInputKaishiTsuki.Modified = False
        Me.uclShiwakeInputKaishiTsuki.Name = "uclShiwakeInputKaishiTsuki"
        Me.uclShiwakeInputKaishiTsuki.Size = New System.Drawing.Size(24, 20)
        Me.uclShiwakeInputKaishiTsuki.TabIndex = 1
        Me.uclShiwakeInputKaishiTsuki.Value = Nothing
        '
        'lblGyoshu
        '
        appearance2.TextVAlignAsString = "Middle"
        Me.lblGyoshu.Appearance = appearance2
        Me.lblGyoshu.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyoshu.Location = New System.Drawing.Point(602, 56)
        Me.lblGyoshu.Name = "lblGyoshu"
        Me.lblGyoshu.Size = New System.Drawing.Size(240, 20)
        Me.lblGyoshu.TabIndex = 71
        '
        'lblKamokuTaikei
        '
        appearance3.TextVAlignAsString = "Middle"
        Me.lblKamokuTaikei.Appearance = appearance3
        Me.lblKamokuTaikei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKamokuTaikei.Location = New System.Drawing.Point(602, 136)
        Me.lblKamokuTaikei.Name = "lblKamokuTaikei"
        Me.lblKamokuTaikei.Size = New System.Drawing.Size(240, 20)
        Me.lblKamokuTaikei.TabIndex = 72
        '
        'uclKamokuTaikei
        '
        Me.uclKamokuTaikei.Location = New System.Drawing.Point(488, 136)
        Me.uclKamokuTaikei.Name = "uclKamokuTaikei"
        Me.uclKamokuTaikei.Size = New System.Drawing.Size(100, 20)
        Me.uclKamokuTaikei.TabIndex = 73
        Me.uclKamokuTaikei.TabStop = False
        Me.uclKamokuTaikei.Text = "基本科目体系"
        '
        'uclGyoshu
        '
        Me.uclGyoshu.Location = New System.Drawing.Point(488, 56)
        Me.uclGyoshu.Name = "uclGyoshu"
        Me.uclGyoshu.Size = New System.Drawing.Size(100, 20)
        Me.uclGyoshu.TabIndex = 74
        Me.uclGyoshu.TabStop = False
        Me.uclGyoshu.Text = "業種"
        '
        'uclKamokuTaikeiName
        '
        Me.uclKamokuTaikeiName.Location = New System.Drawing.Point(488, 96)
        Me.uclKamokuTaikeiName.Name = "uclKamokuTaikeiName"
        Me.uclKamokuTaikeiName.Size = New System.Drawing.Size(100, 20)
        Me.uclKamokuTaikeiName.TabIndex = 76
        Me.uclKamokuTaikeiName.TabStop = False
        Me.uclKamokuTaikeiName.Text = "科目体系名称"
        '
        'lblKamokuTaikeiName
        '
        appearance4.TextVAlignAsString = "Middle"
        Me.lblKamokuTaikeiName.Appearance = appearance4
        Me.lblKamokuTaikeiName.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKamokuTaikeiName.Location = New System.Drawing.Point(602, 96)
        Me.lblKamokuTaikeiName.Name = "lblKamokuTaikeiName"
        Me.lblKamokuTaikeiName.Size = New System.Drawing.Size(240, 20)
        Me.lblKamokuTaikeiName.TabIndex = 75
        Me.lblKamokuTaikeiName.Tag = ""
        '
        'frmZaiMsBasicShiwakeInputMonth
        '
        Me.Controls.Add(Me.uclKamokuTaikeiName)
        Me.Controls.Add(Me.lblKamokuTaikeiName)
        Me.Controls.Add(Me.uclGyoshu)
        Me.Controls.Add(Me.uclKamokuTaikei)
        Me.Controls.Add(Me.lblKamokuTaikei)
        Me.Controls.Add(Me.lblGyoshu)
        Me.Controls.Add(Me.uclShiwakeInputKaishiTsuki)
        Me.Controls.Add(Me.uclShiwakeInputKaishiTsukiTitle)
        Me.Controls.Add(Me.gpbJigyoNendo)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Controls.Add(Me.lblShiwakeInputKaishiTsukiTanni)
        Me.Controls.Add(Me.lblTitle)
        Me.Name = "frmZaiMsBasicShiwakeInputMonth"
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.lblShiwakeInputKaishiTsukiTanni, 0)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.gpbJigyoNendo, 0)
        Me.Controls.SetChildIndex(Me.uclShiwakeInputKaishiTsukiTitle, 0)
        Me.Controls.SetChildIndex(Me.uclShiwakeInputKaishiTsuki, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblGyoshu, 0)
        Me.Controls.SetChildIndex(Me.lblKamokuTaikei, 0)
        Me.Controls.SetChildIndex(Me.uclKamokuTaikei, 0)
        Me.Controls.SetChildIndex(Me.uclGyoshu, 0)
        Me.Controls.SetChildIndex(Me.lblKamokuTaikeiName, 0)
        Me.Controls.SetChildIndex(Me.uclKamokuTaikeiName, 0)
        CType(Me.gpbJigyoNendo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbJigyoNendo.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
