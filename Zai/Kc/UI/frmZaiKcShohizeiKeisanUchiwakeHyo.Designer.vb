Imports Jalnorex.Ixvorio.Framework.UI

Partial Class frmZaiKcShohizeiKeisanUchiwakeHyo
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents pnlUchiwakehyo As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents cboUchiwakehyo As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Friend WithEvents uclCheckKikan As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblCheckKikanFromGengo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblCheckKikanFromYear As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblCheckKikanFromYearLabel As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblCheckKikanFromMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblCheckKikanFromMonthLabel As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblCheckKikanFromDay As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblCheckKikanFromDayLabel As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblCheckKikanFromTo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblCheckKikanToDayLabel As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblCheckKikanToDay As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblCheckKikanToMonthLabel As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblCheckKikanToMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblCheckKikanToYearLabel As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblCheckKikanToYear As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblCheckKikanToGengo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclUchiwakehyo As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclKazeiUriageWariai As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblKazeiUriageWariai As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiUriageWariaiPar As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiKcShohizeiKeisanUchiwakeHyo))
        Me.pnlUchiwakehyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.cboUchiwakehyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
        Me.uclCheckKikan = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.lblCheckKikanFromGengo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblCheckKikanFromYear = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblCheckKikanFromYearLabel = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblCheckKikanFromMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblCheckKikanFromMonthLabel = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblCheckKikanFromDay = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblCheckKikanFromDayLabel = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblCheckKikanFromTo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblCheckKikanToDayLabel = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblCheckKikanToDay = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblCheckKikanToMonthLabel = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblCheckKikanToMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblCheckKikanToYearLabel = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblCheckKikanToYear = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblCheckKikanToGengo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.uclUchiwakehyo = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclKazeiUriageWariai = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.lblKazeiUriageWariai = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageWariaiPar = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        CType(Me.cboUchiwakehyo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.F2KeyText = "前へ"
        Me.uclBaseFunction.F3KeyText = "次へ"
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後退"
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.MoveShiftEnter = False
        Me.btnBaseAffirmation.TabIndex = 2
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uclBaseFixGuide.Dock = System.Windows.Forms.DockStyle.None
        Me.uclBaseFixGuide.FixGuideString = resources.GetString("uclBaseFixGuide.FixGuideString")
        '
        'pnlUchiwakehyo
        '
        Me.pnlUchiwakehyo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlUchiwakehyo.Location = New System.Drawing.Point(8, 80)
        Me.pnlUchiwakehyo.Name = "pnlUchiwakehyo"
        Me.pnlUchiwakehyo.Size = New System.Drawing.Size(1000, 480)
        Me.pnlUchiwakehyo.TabIndex = 1
        Me.pnlUchiwakehyo.TabStop = True
        '
        'cboUchiwakehyo
        '
        Me.cboUchiwakehyo.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.cboUchiwakehyo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUchiwakehyo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboUchiwakehyo.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "課税標準額", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "貸倒回収に係る税額", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "課税仕入に係る税額", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "課税仕入の返還等対価に係る税額", Nothing, "6", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "課税仕入に係る税額80%控除", Nothing, "8", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "課税仕入の返還等対価に係る税額80%控除", Nothing, "9", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "課税仕入に係る税額70%控除", Nothing, "12", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "課税仕入の返還等対価に係る税額70%控除", Nothing, "13", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "課税仕入に係る税額50%控除", Nothing, "10", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "課税仕入の返還等対価に係る税額50%控除", Nothing, "11", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "課税仕入に係る税額30%控除", Nothing, "14", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "課税仕入の返還等対価に係る税額30%控除", Nothing, "15", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "課税貨物に係る税額", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "棚卸資産の調整", Nothing, "7", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "返還等対価に係る税額", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "貸倒れに係る税額", Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "課税仕入及び課税貨物に係る税額", Nothing, "16", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboUchiwakehyo.Location = New System.Drawing.Point(90, 48)
        Me.cboUchiwakehyo.MaxDropDownItems = 13
        Me.cboUchiwakehyo.Name = "cboUchiwakehyo"
        Me.cboUchiwakehyo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboUchiwakehyo.Size = New System.Drawing.Size(295, 20)
        Me.cboUchiwakehyo.TabIndex = 0
        Me.cboUchiwakehyo.Value = ""
        '
        'uclCheckKikan
        '
        Me.uclCheckKikan.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclCheckKikan.Location = New System.Drawing.Point(400, 52)
        Me.uclCheckKikan.Name = "uclCheckKikan"
        Me.uclCheckKikan.Size = New System.Drawing.Size(72, 16)
        Me.uclCheckKikan.TabIndex = 62
        Me.uclCheckKikan.TabStop = False
        Me.uclCheckKikan.Text = "ﾁｪｯｸ期間"
        '
        'lblCheckKikanFromGengo
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblCheckKikanFromGengo.Appearance = Appearance1
        Me.lblCheckKikanFromGengo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCheckKikanFromGengo.Location = New System.Drawing.Point(476, 51)
        Me.lblCheckKikanFromGengo.Name = "lblCheckKikanFromGengo"
        Me.lblCheckKikanFromGengo.Size = New System.Drawing.Size(36, 20)
        Me.lblCheckKikanFromGengo.TabIndex = 64
        Me.lblCheckKikanFromGengo.Text = "平成"
        '
        'lblCheckKikanFromYear
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblCheckKikanFromYear.Appearance = Appearance2
        Me.lblCheckKikanFromYear.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCheckKikanFromYear.Location = New System.Drawing.Point(510, 50)
        Me.lblCheckKikanFromYear.Name = "lblCheckKikanFromYear"
        Me.lblCheckKikanFromYear.Size = New System.Drawing.Size(22, 20)
        Me.lblCheckKikanFromYear.TabIndex = 65
        Me.lblCheckKikanFromYear.Text = "99"
        '
        'lblCheckKikanFromYearLabel
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblCheckKikanFromYearLabel.Appearance = Appearance3
        Me.lblCheckKikanFromYearLabel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCheckKikanFromYearLabel.Location = New System.Drawing.Point(530, 51)
        Me.lblCheckKikanFromYearLabel.Name = "lblCheckKikanFromYearLabel"
        Me.lblCheckKikanFromYearLabel.Size = New System.Drawing.Size(24, 20)
        Me.lblCheckKikanFromYearLabel.TabIndex = 66
        Me.lblCheckKikanFromYearLabel.Text = "年"
        '
        'lblCheckKikanFromMonth
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblCheckKikanFromMonth.Appearance = Appearance4
        Me.lblCheckKikanFromMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCheckKikanFromMonth.Location = New System.Drawing.Point(550, 50)
        Me.lblCheckKikanFromMonth.Name = "lblCheckKikanFromMonth"
        Me.lblCheckKikanFromMonth.Size = New System.Drawing.Size(22, 20)
        Me.lblCheckKikanFromMonth.TabIndex = 67
        Me.lblCheckKikanFromMonth.Text = "99"
        '
        'lblCheckKikanFromMonthLabel
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblCheckKikanFromMonthLabel.Appearance = Appearance5
        Me.lblCheckKikanFromMonthLabel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCheckKikanFromMonthLabel.Location = New System.Drawing.Point(570, 51)
        Me.lblCheckKikanFromMonthLabel.Name = "lblCheckKikanFromMonthLabel"
        Me.lblCheckKikanFromMonthLabel.Size = New System.Drawing.Size(24, 20)
        Me.lblCheckKikanFromMonthLabel.TabIndex = 68
        Me.lblCheckKikanFromMonthLabel.Text = "月"
        '
        'lblCheckKikanFromDay
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblCheckKikanFromDay.Appearance = Appearance6
        Me.lblCheckKikanFromDay.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCheckKikanFromDay.Location = New System.Drawing.Point(590, 50)
        Me.lblCheckKikanFromDay.Name = "lblCheckKikanFromDay"
        Me.lblCheckKikanFromDay.Size = New System.Drawing.Size(22, 20)
        Me.lblCheckKikanFromDay.TabIndex = 69
        Me.lblCheckKikanFromDay.Text = "99"
        '
        'lblCheckKikanFromDayLabel
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblCheckKikanFromDayLabel.Appearance = Appearance7
        Me.lblCheckKikanFromDayLabel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCheckKikanFromDayLabel.Location = New System.Drawing.Point(610, 51)
        Me.lblCheckKikanFromDayLabel.Name = "lblCheckKikanFromDayLabel"
        Me.lblCheckKikanFromDayLabel.Size = New System.Drawing.Size(24, 20)
        Me.lblCheckKikanFromDayLabel.TabIndex = 70
        Me.lblCheckKikanFromDayLabel.Text = "日"
        '
        'lblCheckKikanFromTo
        '
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblCheckKikanFromTo.Appearance = Appearance8
        Me.lblCheckKikanFromTo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCheckKikanFromTo.Location = New System.Drawing.Point(629, 51)
        Me.lblCheckKikanFromTo.Name = "lblCheckKikanFromTo"
        Me.lblCheckKikanFromTo.Size = New System.Drawing.Size(24, 20)
        Me.lblCheckKikanFromTo.TabIndex = 71
        Me.lblCheckKikanFromTo.Text = "～"
        '
        'lblCheckKikanToDayLabel
        '
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblCheckKikanToDayLabel.Appearance = Appearance9
        Me.lblCheckKikanToDayLabel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCheckKikanToDayLabel.Location = New System.Drawing.Point(780, 51)
        Me.lblCheckKikanToDayLabel.Name = "lblCheckKikanToDayLabel"
        Me.lblCheckKikanToDayLabel.Size = New System.Drawing.Size(24, 20)
        Me.lblCheckKikanToDayLabel.TabIndex = 79
        Me.lblCheckKikanToDayLabel.Text = "日"
        '
        'lblCheckKikanToDay
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblCheckKikanToDay.Appearance = Appearance10
        Me.lblCheckKikanToDay.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCheckKikanToDay.Location = New System.Drawing.Point(760, 50)
        Me.lblCheckKikanToDay.Name = "lblCheckKikanToDay"
        Me.lblCheckKikanToDay.Size = New System.Drawing.Size(22, 20)
        Me.lblCheckKikanToDay.TabIndex = 78
        Me.lblCheckKikanToDay.Text = "99"
        '
        'lblCheckKikanToMonthLabel
        '
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblCheckKikanToMonthLabel.Appearance = Appearance11
        Me.lblCheckKikanToMonthLabel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCheckKikanToMonthLabel.Location = New System.Drawing.Point(740, 51)
        Me.lblCheckKikanToMonthLabel.Name = "lblCheckKikanToMonthLabel"
        Me.lblCheckKikanToMonthLabel.Size = New System.Drawing.Size(24, 20)
        Me.lblCheckKikanToMonthLabel.TabIndex = 77
        Me.lblCheckKikanToMonthLabel.Text = "月"
        '
        'lblCheckKikanToMonth
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblCheckKikanToMonth.Appearance = Appearance12
        Me.lblCheckKikanToMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCheckKikanToMonth.Location = New System.Drawing.Point(720, 50)
        Me.lblCheckKikanToMonth.Name = "lblCheckKikanToMonth"
        Me.lblCheckKikanToMonth.Size = New System.Drawing.Size(22, 20)
        Me.lblCheckKikanToMonth.TabIndex = 76
        Me.lblCheckKikanToMonth.Text = "99"
        '
        'lblCheckKikanToYearLabel
        '
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblCheckKikanToYearLabel.Appearance = Appearance13
        Me.lblCheckKikanToYearLabel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCheckKikanToYearLabel.Location = New System.Drawing.Point(700, 51)
        Me.lblCheckKikanToYearLabel.Name = "lblCheckKikanToYearLabel"
        Me.lblCheckKikanToYearLabel.Size = New System.Drawing.Size(24, 20)
        Me.lblCheckKikanToYearLabel.TabIndex = 75
        Me.lblCheckKikanToYearLabel.Text = "年"
        '
        'lblCheckKikanToYear
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblCheckKikanToYear.Appearance = Appearance14
        Me.lblCheckKikanToYear.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCheckKikanToYear.Location = New System.Drawing.Point(680, 50)
        Me.lblCheckKikanToYear.Name = "lblCheckKikanToYear"
        Me.lblCheckKikanToYear.Size = New System.Drawing.Size(22, 20)
        Me.lblCheckKikanToYear.TabIndex = 74
        Me.lblCheckKikanToYear.Text = "99"
        '
        'lblCheckKikanToGengo
        '
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblCheckKikanToGengo.Appearance = Appearance15
        Me.lblCheckKikanToGengo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCheckKikanToGengo.Location = New System.Drawing.Point(646, 51)
        Me.lblCheckKikanToGengo.Name = "lblCheckKikanToGengo"
        Me.lblCheckKikanToGengo.Size = New System.Drawing.Size(36, 20)
        Me.lblCheckKikanToGengo.TabIndex = 73
        Me.lblCheckKikanToGengo.Text = "平成"
        '
        'uclUchiwakehyo
        '
        Me.uclUchiwakehyo.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclUchiwakehyo.Location = New System.Drawing.Point(12, 51)
        Me.uclUchiwakehyo.Name = "uclUchiwakehyo"
        Me.uclUchiwakehyo.Size = New System.Drawing.Size(72, 16)
        Me.uclUchiwakehyo.TabIndex = 62
        Me.uclUchiwakehyo.TabStop = False
        Me.uclUchiwakehyo.Text = "内訳種類"
        '
        'uclKazeiUriageWariai
        '
        Me.uclKazeiUriageWariai.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclKazeiUriageWariai.Location = New System.Drawing.Point(828, 52)
        Me.uclKazeiUriageWariai.Name = "uclKazeiUriageWariai"
        Me.uclKazeiUriageWariai.Size = New System.Drawing.Size(104, 16)
        Me.uclKazeiUriageWariai.TabIndex = 80
        Me.uclKazeiUriageWariai.TabStop = False
        Me.uclKazeiUriageWariai.Text = "課税売上割合"
        '
        'lblKazeiUriageWariai
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageWariai.Appearance = Appearance16
        Me.lblKazeiUriageWariai.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageWariai.Location = New System.Drawing.Point(932, 50)
        Me.lblKazeiUriageWariai.Name = "lblKazeiUriageWariai"
        Me.lblKazeiUriageWariai.Size = New System.Drawing.Size(56, 20)
        Me.lblKazeiUriageWariai.TabIndex = 81
        Me.lblKazeiUriageWariai.Text = "100.00"
        '
        'lblKazeiUriageWariaiPar
        '
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageWariaiPar.Appearance = Appearance17
        Me.lblKazeiUriageWariaiPar.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageWariaiPar.Location = New System.Drawing.Point(988, 51)
        Me.lblKazeiUriageWariaiPar.Name = "lblKazeiUriageWariaiPar"
        Me.lblKazeiUriageWariaiPar.Size = New System.Drawing.Size(24, 20)
        Me.lblKazeiUriageWariaiPar.TabIndex = 82
        Me.lblKazeiUriageWariaiPar.Text = "％"
        '
        'frmZaiKcShohizeiKeisanUchiwakeHyo
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.lblKazeiUriageWariaiPar)
        Me.Controls.Add(Me.lblKazeiUriageWariai)
        Me.Controls.Add(Me.uclKazeiUriageWariai)
        Me.Controls.Add(Me.lblCheckKikanToGengo)
        Me.Controls.Add(Me.lblCheckKikanToMonth)
        Me.Controls.Add(Me.lblCheckKikanFromTo)
        Me.Controls.Add(Me.lblCheckKikanFromDayLabel)
        Me.Controls.Add(Me.lblCheckKikanFromDay)
        Me.Controls.Add(Me.lblCheckKikanFromMonthLabel)
        Me.Controls.Add(Me.lblCheckKikanFromMonth)
        Me.Controls.Add(Me.lblCheckKikanFromYearLabel)
        Me.Controls.Add(Me.lblCheckKikanFromYear)
        Me.Controls.Add(Me.lblCheckKikanFromGengo)
        Me.Controls.Add(Me.uclCheckKikan)
        Me.Controls.Add(Me.cboUchiwakehyo)
        Me.Controls.Add(Me.pnlUchiwakehyo)
        Me.Controls.Add(Me.lblCheckKikanToYearLabel)
        Me.Controls.Add(Me.lblCheckKikanToDayLabel)
        Me.Controls.Add(Me.lblCheckKikanToDay)
        Me.Controls.Add(Me.lblCheckKikanToMonthLabel)
        Me.Controls.Add(Me.lblCheckKikanToYear)
        Me.Controls.Add(Me.uclUchiwakehyo)
        Me.Name = "frmZaiKcShohizeiKeisanUchiwakeHyo"
        Me.Text = "消費税計算内訳表"
        Me.Controls.SetChildIndex(Me.uclUchiwakehyo, 0)
        Me.Controls.SetChildIndex(Me.lblCheckKikanToYear, 0)
        Me.Controls.SetChildIndex(Me.lblCheckKikanToMonthLabel, 0)
        Me.Controls.SetChildIndex(Me.lblCheckKikanToDay, 0)
        Me.Controls.SetChildIndex(Me.lblCheckKikanToDayLabel, 0)
        Me.Controls.SetChildIndex(Me.lblCheckKikanToYearLabel, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.pnlUchiwakehyo, 0)
        Me.Controls.SetChildIndex(Me.cboUchiwakehyo, 0)
        Me.Controls.SetChildIndex(Me.uclCheckKikan, 0)
        Me.Controls.SetChildIndex(Me.lblCheckKikanFromGengo, 0)
        Me.Controls.SetChildIndex(Me.lblCheckKikanFromYear, 0)
        Me.Controls.SetChildIndex(Me.lblCheckKikanFromYearLabel, 0)
        Me.Controls.SetChildIndex(Me.lblCheckKikanFromMonth, 0)
        Me.Controls.SetChildIndex(Me.lblCheckKikanFromMonthLabel, 0)
        Me.Controls.SetChildIndex(Me.lblCheckKikanFromDay, 0)
        Me.Controls.SetChildIndex(Me.lblCheckKikanFromDayLabel, 0)
        Me.Controls.SetChildIndex(Me.lblCheckKikanFromTo, 0)
        Me.Controls.SetChildIndex(Me.lblCheckKikanToMonth, 0)
        Me.Controls.SetChildIndex(Me.lblCheckKikanToGengo, 0)
        Me.Controls.SetChildIndex(Me.uclKazeiUriageWariai, 0)
        Me.Controls.SetChildIndex(Me.lblKazeiUriageWariai, 0)
        Me.Controls.SetChildIndex(Me.lblKazeiUriageWariaiPar, 0)
        CType(Me.cboUchiwakehyo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
