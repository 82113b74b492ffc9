Partial Class frmZaiFw2KessanKomokuYoshikiSettei
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide()
        Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.gpbKessanKoumoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.txtKeieiShindanShoBunnruiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtKeieiShindanDaiBunnruiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclKeieiShindanShoBunnruiName = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclKeieiShindanDaiBunnruiName = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.gpbKessanKomokuKessanShiwakeKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optKeieiShindanKessanShiwakeKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKeieiShindanKessanShiwakeKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbKessanKomokuTanniKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optKeieiShindanTanniKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKeieiShindanTanniKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKeieiShindanTanniKbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        CType(Me.gpbKessanKoumoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKessanKoumoku.SuspendLayout()
        CType(Me.txtKeieiShindanShoBunnruiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKeieiShindanDaiBunnruiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbKessanKomokuKessanShiwakeKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKessanKomokuKessanShiwakeKbn.SuspendLayout()
        CType(Me.gpbKessanKomokuTanniKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKessanKomokuTanniKbn.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.MoveShiftEnter = True
        Me.btnAffirmation.TabIndex = 3
        '
        'uclFixGuide
        '
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 520)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 72
        Me.uclFixGuide.TabStop = False
        '
        'lblTitle
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblTitle.Appearance = Appearance1
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(264, 20)
        Me.lblTitle.TabIndex = 73
        Me.lblTitle.Text = "決算書項目内容出力様式設定"
        '
        'gpbKessanKoumoku
        '
        Me.gpbKessanKoumoku.Controls.Add(Me.txtKeieiShindanShoBunnruiName)
        Me.gpbKessanKoumoku.Controls.Add(Me.txtKeieiShindanDaiBunnruiName)
        Me.gpbKessanKoumoku.Controls.Add(Me.uclKeieiShindanShoBunnruiName)
        Me.gpbKessanKoumoku.Controls.Add(Me.uclKeieiShindanDaiBunnruiName)
        Me.gpbKessanKoumoku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbKessanKoumoku.HeaderAppearance = Appearance2
        Me.gpbKessanKoumoku.Location = New System.Drawing.Point(24, 32)
        Me.gpbKessanKoumoku.Name = "gpbKessanKoumoku"
        Me.gpbKessanKoumoku.Size = New System.Drawing.Size(496, 80)
        Me.gpbKessanKoumoku.TabIndex = 0
        Me.gpbKessanKoumoku.Text = "事業分類の設定"
        '
        'txtKeieiShindanShoBunnruiName
        '
        Me.txtKeieiShindanShoBunnruiName.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKeieiShindanShoBunnruiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKeieiShindanShoBunnruiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKeieiShindanShoBunnruiName.Location = New System.Drawing.Point(160, 48)
        Me.txtKeieiShindanShoBunnruiName.MaxLength = 40
        Me.txtKeieiShindanShoBunnruiName.Name = "txtKeieiShindanShoBunnruiName"
        Me.txtKeieiShindanShoBunnruiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKeieiShindanShoBunnruiName.Size = New System.Drawing.Size(324, 20)
        Me.txtKeieiShindanShoBunnruiName.TabIndex = 1
        Me.txtKeieiShindanShoBunnruiName.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'txtKeieiShindanDaiBunnruiName
        '
        Me.txtKeieiShindanDaiBunnruiName.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKeieiShindanDaiBunnruiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKeieiShindanDaiBunnruiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKeieiShindanDaiBunnruiName.Location = New System.Drawing.Point(160, 24)
        Me.txtKeieiShindanDaiBunnruiName.MaxLength = 20
        Me.txtKeieiShindanDaiBunnruiName.Name = "txtKeieiShindanDaiBunnruiName"
        Me.txtKeieiShindanDaiBunnruiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKeieiShindanDaiBunnruiName.Size = New System.Drawing.Size(168, 20)
        Me.txtKeieiShindanDaiBunnruiName.TabIndex = 0
        Me.txtKeieiShindanDaiBunnruiName.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'uclKeieiShindanShoBunnruiName
        '
        Me.uclKeieiShindanShoBunnruiName.Location = New System.Drawing.Point(16, 48)
        Me.uclKeieiShindanShoBunnruiName.Name = "uclKeieiShindanShoBunnruiName"
        Me.uclKeieiShindanShoBunnruiName.Size = New System.Drawing.Size(140, 20)
        Me.uclKeieiShindanShoBunnruiName.TabIndex = 1
        Me.uclKeieiShindanShoBunnruiName.TabStop = False
        Me.uclKeieiShindanShoBunnruiName.Text = "業種小分類"
        '
        'uclKeieiShindanDaiBunnruiName
        '
        Me.uclKeieiShindanDaiBunnruiName.Location = New System.Drawing.Point(16, 24)
        Me.uclKeieiShindanDaiBunnruiName.Name = "uclKeieiShindanDaiBunnruiName"
        Me.uclKeieiShindanDaiBunnruiName.Size = New System.Drawing.Size(140, 20)
        Me.uclKeieiShindanDaiBunnruiName.TabIndex = 0
        Me.uclKeieiShindanDaiBunnruiName.TabStop = False
        Me.uclKeieiShindanDaiBunnruiName.Text = "業種大分類"
        '
        'gpbKessanKomokuKessanShiwakeKbn
        '
        Me.gpbKessanKomokuKessanShiwakeKbn.Controls.Add(Me.optKeieiShindanKessanShiwakeKbn1)
        Me.gpbKessanKomokuKessanShiwakeKbn.Controls.Add(Me.optKeieiShindanKessanShiwakeKbn0)
        Me.gpbKessanKomokuKessanShiwakeKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance3.ForeColor = System.Drawing.Color.Blue
        Me.gpbKessanKomokuKessanShiwakeKbn.HeaderAppearance = Appearance3
        Me.gpbKessanKomokuKessanShiwakeKbn.Location = New System.Drawing.Point(24, 136)
        Me.gpbKessanKomokuKessanShiwakeKbn.Name = "gpbKessanKomokuKessanShiwakeKbn"
        Me.gpbKessanKomokuKessanShiwakeKbn.Size = New System.Drawing.Size(312, 56)
        Me.gpbKessanKomokuKessanShiwakeKbn.TabIndex = 1
        Me.gpbKessanKomokuKessanShiwakeKbn.Text = "予約印刷時の決算仕訳"
        '
        'optKeieiShindanKessanShiwakeKbn1
        '
        Me.optKeieiShindanKessanShiwakeKbn1.Location = New System.Drawing.Point(120, 24)
        Me.optKeieiShindanKessanShiwakeKbn1.Name = "optKeieiShindanKessanShiwakeKbn1"
        Me.optKeieiShindanKessanShiwakeKbn1.Size = New System.Drawing.Size(80, 20)
        Me.optKeieiShindanKessanShiwakeKbn1.TabIndex = 1
        Me.optKeieiShindanKessanShiwakeKbn1.Text = "含まない"
        '
        'optKeieiShindanKessanShiwakeKbn0
        '
        Me.optKeieiShindanKessanShiwakeKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optKeieiShindanKessanShiwakeKbn0.Name = "optKeieiShindanKessanShiwakeKbn0"
        Me.optKeieiShindanKessanShiwakeKbn0.Size = New System.Drawing.Size(56, 20)
        Me.optKeieiShindanKessanShiwakeKbn0.TabIndex = 0
        Me.optKeieiShindanKessanShiwakeKbn0.Text = "含む"
        '
        'gpbKessanKomokuTanniKbn
        '
        Me.gpbKessanKomokuTanniKbn.Controls.Add(Me.optKeieiShindanTanniKbn1)
        Me.gpbKessanKomokuTanniKbn.Controls.Add(Me.optKeieiShindanTanniKbn0)
        Me.gpbKessanKomokuTanniKbn.Controls.Add(Me.optKeieiShindanTanniKbn2)
        Me.gpbKessanKomokuTanniKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance4.ForeColor = System.Drawing.Color.Blue
        Me.gpbKessanKomokuTanniKbn.HeaderAppearance = Appearance4
        Me.gpbKessanKomokuTanniKbn.Location = New System.Drawing.Point(24, 216)
        Me.gpbKessanKomokuTanniKbn.Name = "gpbKessanKomokuTanniKbn"
        Me.gpbKessanKomokuTanniKbn.Size = New System.Drawing.Size(312, 56)
        Me.gpbKessanKomokuTanniKbn.TabIndex = 2
        Me.gpbKessanKomokuTanniKbn.Text = "予約印刷時の出力単位"
        '
        'optKeieiShindanTanniKbn1
        '
        Me.optKeieiShindanTanniKbn1.Location = New System.Drawing.Point(120, 24)
        Me.optKeieiShindanTanniKbn1.Name = "optKeieiShindanTanniKbn1"
        Me.optKeieiShindanTanniKbn1.Size = New System.Drawing.Size(56, 20)
        Me.optKeieiShindanTanniKbn1.TabIndex = 1
        Me.optKeieiShindanTanniKbn1.Text = "千円"
        '
        'optKeieiShindanTanniKbn0
        '
        Me.optKeieiShindanTanniKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optKeieiShindanTanniKbn0.Name = "optKeieiShindanTanniKbn0"
        Me.optKeieiShindanTanniKbn0.Size = New System.Drawing.Size(40, 20)
        Me.optKeieiShindanTanniKbn0.TabIndex = 0
        Me.optKeieiShindanTanniKbn0.Text = "円"
        '
        'optKeieiShindanTanniKbn2
        '
        Me.optKeieiShindanTanniKbn2.Location = New System.Drawing.Point(224, 24)
        Me.optKeieiShindanTanniKbn2.Name = "optKeieiShindanTanniKbn2"
        Me.optKeieiShindanTanniKbn2.Size = New System.Drawing.Size(70, 20)
        Me.optKeieiShindanTanniKbn2.TabIndex = 2
        Me.optKeieiShindanTanniKbn2.Text = "百万円"
        '
        'frmZaiFw2KessanKomokuYoshikiSettei
        '
        Me.Controls.Add(Me.gpbKessanKomokuTanniKbn)
        Me.Controls.Add(Me.gpbKessanKomokuKessanShiwakeKbn)
        Me.Controls.Add(Me.gpbKessanKoumoku)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmZaiFw2KessanKomokuYoshikiSettei"
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbKessanKoumoku, 0)
        Me.Controls.SetChildIndex(Me.gpbKessanKomokuKessanShiwakeKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbKessanKomokuTanniKbn, 0)
        CType(Me.gpbKessanKoumoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKessanKoumoku.ResumeLayout(False)
        CType(Me.txtKeieiShindanShoBunnruiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKeieiShindanDaiBunnruiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKessanKomokuKessanShiwakeKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKessanKomokuKessanShiwakeKbn.ResumeLayout(False)
        CType(Me.gpbKessanKomokuTanniKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKessanKomokuTanniKbn.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents uclFixGuide As Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
    Friend WithEvents lblTitle As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtKeieiShindanShoBunnruiName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtKeieiShindanDaiBunnruiName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents uclKeieiShindanShoBunnruiName As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclKeieiShindanDaiBunnruiName As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents gpbKessanKoumoku As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbKessanKomokuKessanShiwakeKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbKessanKomokuTanniKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents optKeieiShindanKessanShiwakeKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKeieiShindanKessanShiwakeKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKeieiShindanTanniKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKeieiShindanTanniKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKeieiShindanTanniKbn2 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
End Class
