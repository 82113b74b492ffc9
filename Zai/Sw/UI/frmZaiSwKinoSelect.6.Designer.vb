Partial Class frmZaiSwKinoSelect
    Inherits Zai.Fw.UI.frmZaiFwFormBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtHyojiName13
        '
        Me.txtHyojiName13.AutoHeight = False
        Me.txtHyojiName13.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName13.TabIndex = 239
        Me.txtHyojiName13.TabStop = False
        Me.txtHyojiName13.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclZandakaKamokuNaibuID13
        '
        Me.uclZandakaKamokuNaibuID13.HojoGuideData = Nothing
        Me.uclZandakaKamokuNaibuID13.HojoModified = False
        Me.uclZandakaKamokuNaibuID13.KamokuGuideData = Nothing
        Me.uclZandakaKamokuNaibuID13.KamokuModified = False
        Me.uclZandakaKamokuNaibuID13.Location = New System.Drawing.Point(0, 228)
        Me.uclZandakaKamokuNaibuID13.Name = "uclZandakaKamokuNaibuID13"
        Me.uclZandakaKamokuNaibuID13.Size = New System.Drawing.Size(96, 20)
        Me.uclZandakaKamokuNaibuID13.TabIndex = 238
        Me.uclZandakaKamokuNaibuID13.Tag = "13"
        '
        'txtHyojiHojoName12
        '
        Me.txtHyojiHojoName12.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiHojoName12.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiHojoName12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiHojoName12.Location = New System.Drawing.Point(229, 209)
        Me.txtHyojiHojoName12.Name = "txtHyojiHojoName12"
        Me.txtHyojiHojoName12.ReadOnly = True
        Me.txtHyojiHojoName12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtHyojiHojoName12.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiHojoName12.TabIndex = 237
        Me.txtHyojiHojoName12.TabStop = False
        Me.txtHyojiHojoName12.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtHyojiName12
        '
        Me.txtHyojiName12.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiName12.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName12.Location = New System.Drawing.Point(94, 209)
        Me.txtHyojiName12.Name = "txtHyojiName12"
        Me.txtHyojiName12.ReadOnly = True
        Me.txtHyojiName12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtHyojiName12.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName12.TabIndex = 236
        Me.txtHyojiName12.TabStop = False
        Me.txtHyojiName12.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclZandakaKamokuNaibuID12
        '
        Me.uclZandakaKamokuNaibuID12.HojoGuideData = Nothing
        Me.uclZandakaKamokuNaibuID12.HojoModified = False
        Me.uclZandakaKamokuNaibuID12.KamokuGuideData = Nothing
        Me.uclZandakaKamokuNaibuID12.KamokuModified = False
        Me.uclZandakaKamokuNaibuID12.Location = New System.Drawing.Point(0, 209)
        Me.uclZandakaKamokuNaibuID12.Name = "uclZandakaKamokuNaibuID12"
        Me.uclZandakaKamokuNaibuID12.Size = New System.Drawing.Size(96, 20)
        Me.uclZandakaKamokuNaibuID12.TabIndex = 235
        Me.uclZandakaKamokuNaibuID12.Tag = "12"
        '
        'txtHyojiHojoName11
        '
        Me.txtHyojiHojoName11.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiHojoName11.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiHojoName11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiHojoName11.Location = New System.Drawing.Point(229, 190)
        Me.txtHyojiHojoName11.Name = "txtHyojiHojoName11"
        Me.txtHyojiHojoName11.ReadOnly = True
        Me.txtHyojiHojoName11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtHyojiHojoName11.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiHojoName11.TabIndex = 234
        Me.txtHyojiHojoName11.TabStop = False
        Me.txtHyojiHojoName11.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtHyojiName11
        '
        Me.txtHyojiName11.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiName11.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName11.Location = New System.Drawing.Point(94, 190)
        Me.txtHyojiName11.Name = "txtHyojiName11"
        Me.txtHyojiName11.ReadOnly = True
        Me.txtHyojiName11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtHyojiName11.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName11.TabIndex = 233
        Me.txtHyojiName11.TabStop = False
        Me.txtHyojiName11.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclZandakaKamokuNaibuID11
        '
        Me.uclZandakaKamokuNaibuID11.HojoGuideData = Nothing
        Me.uclZandakaKamokuNaibuID11.HojoModified = False
        Me.uclZandakaKamokuNaibuID11.KamokuGuideData = Nothing
        Me.uclZandakaKamokuNaibuID11.KamokuModified = False
        Me.uclZandakaKamokuNaibuID11.Location = New System.Drawing.Point(0, 190)
        Me.uclZandakaKamokuNaibuID11.Name = "uclZandakaKamokuNaibuID11"
        Me.uclZandakaKamokuNaibuID11.Size = New System.Drawing.Size(96, 20)
        Me.uclZandakaKamokuNaibuID11.TabIndex = 232
        Me.uclZandakaKamokuNaibuID11.Tag = "11"
        '
        'uclZandakaKamokuNaibuID1
        '
        Me.uclZandakaKamokuNaibuID1.HojoGuideData = Nothing
        Me.uclZandakaKamokuNaibuID1.HojoModified = False
        Me.uclZandakaKamokuNaibuID1.KamokuGuideData = Nothing
        Me.uclZandakaKamokuNaibuID1.KamokuModified = False
        Me.uclZandakaKamokuNaibuID1.Location = New System.Drawing.Point(0, 0)
        Me.uclZandakaKamokuNaibuID1.Name = "uclZandakaKamokuNaibuID1"
        Me.uclZandakaKamokuNaibuID1.Size = New System.Drawing.Size(96, 20)
        Me.uclZandakaKamokuNaibuID1.TabIndex = 0
        Me.uclZandakaKamokuNaibuID1.Tag = "1"
        '
        'uclZandakaKamokuNaibuID2
        '
        Me.uclZandakaKamokuNaibuID2.HojoGuideData = Nothing
        Me.uclZandakaKamokuNaibuID2.HojoModified = False
        Me.uclZandakaKamokuNaibuID2.KamokuGuideData = Nothing
        Me.uclZandakaKamokuNaibuID2.KamokuModified = False
        Me.uclZandakaKamokuNaibuID2.Location = New System.Drawing.Point(0, 19)
        Me.uclZandakaKamokuNaibuID2.Name = "uclZandakaKamokuNaibuID2"
        Me.uclZandakaKamokuNaibuID2.Size = New System.Drawing.Size(96, 20)
        Me.uclZandakaKamokuNaibuID2.TabIndex = 1
        Me.uclZandakaKamokuNaibuID2.Tag = "2"
        '
        'uclZandakaKamokuNaibuID3
        '
        Me.uclZandakaKamokuNaibuID3.HojoGuideData = Nothing
        Me.uclZandakaKamokuNaibuID3.HojoModified = False
        Me.uclZandakaKamokuNaibuID3.KamokuGuideData = Nothing
        Me.uclZandakaKamokuNaibuID3.KamokuModified = False
        Me.uclZandakaKamokuNaibuID3.Location = New System.Drawing.Point(0, 38)
        Me.uclZandakaKamokuNaibuID3.Name = "uclZandakaKamokuNaibuID3"
        Me.uclZandakaKamokuNaibuID3.Size = New System.Drawing.Size(96, 20)
        Me.uclZandakaKamokuNaibuID3.TabIndex = 2
        Me.uclZandakaKamokuNaibuID3.Tag = "3"
        '
        'txtHyojiHojoName10
        '
        Me.txtHyojiHojoName10.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiHojoName10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiHojoName10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiHojoName10.Location = New System.Drawing.Point(229, 171)
        Me.txtHyojiHojoName10.Name = "txtHyojiHojoName10"
        Me.txtHyojiHojoName10.ReadOnly = True
        Me.txtHyojiHojoName10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtHyojiHojoName10.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiHojoName10.TabIndex = 231
        Me.txtHyojiHojoName10.TabStop = False
        Me.txtHyojiHojoName10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclZandakaKamokuNaibuID4
        '
        Me.uclZandakaKamokuNaibuID4.HojoGuideData = Nothing
        Me.uclZandakaKamokuNaibuID4.HojoModified = False
        Me.uclZandakaKamokuNaibuID4.KamokuGuideData = Nothing
        Me.uclZandakaKamokuNaibuID4.KamokuModified = False
        Me.uclZandakaKamokuNaibuID4.Location = New System.Drawing.Point(0, 57)
        Me.uclZandakaKamokuNaibuID4.Name = "uclZandakaKamokuNaibuID4"
        Me.uclZandakaKamokuNaibuID4.Size = New System.Drawing.Size(96, 20)
        Me.uclZandakaKamokuNaibuID4.TabIndex = 3
        Me.uclZandakaKamokuNaibuID4.Tag = "4"
        '
        'txtHyojiName10
        '
        Me.txtHyojiName10.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiName10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName10.Location = New System.Drawing.Point(94, 171)
        Me.txtHyojiName10.Name = "txtHyojiName10"
        Me.txtHyojiName10.ReadOnly = True
        Me.txtHyojiName10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtHyojiName10.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName10.TabIndex = 230
        Me.txtHyojiName10.TabStop = False
        Me.txtHyojiName10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclZandakaKamokuNaibuID5
        '
        Me.uclZandakaKamokuNaibuID5.HojoGuideData = Nothing
        Me.uclZandakaKamokuNaibuID5.HojoModified = False
        Me.uclZandakaKamokuNaibuID5.KamokuGuideData = Nothing
        Me.uclZandakaKamokuNaibuID5.KamokuModified = False
        Me.uclZandakaKamokuNaibuID5.Location = New System.Drawing.Point(0, 76)
        Me.uclZandakaKamokuNaibuID5.Name = "uclZandakaKamokuNaibuID5"
        Me.uclZandakaKamokuNaibuID5.Size = New System.Drawing.Size(96, 20)
        Me.uclZandakaKamokuNaibuID5.TabIndex = 4
        Me.uclZandakaKamokuNaibuID5.Tag = "5"
        '
        'txtHyojiHojoName9
        '
        Me.txtHyojiHojoName9.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiHojoName9.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiHojoName9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiHojoName9.Location = New System.Drawing.Point(229, 152)
        Me.txtHyojiHojoName9.Name = "txtHyojiHojoName9"
        Me.txtHyojiHojoName9.ReadOnly = True
        Me.txtHyojiHojoName9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtHyojiHojoName9.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiHojoName9.TabIndex = 229
        Me.txtHyojiHojoName9.TabStop = False
        Me.txtHyojiHojoName9.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclZandakaKamokuNaibuID6
        '
        Me.uclZandakaKamokuNaibuID6.HojoGuideData = Nothing
        Me.uclZandakaKamokuNaibuID6.HojoModified = False
        Me.uclZandakaKamokuNaibuID6.KamokuGuideData = Nothing
        Me.uclZandakaKamokuNaibuID6.KamokuModified = False
        Me.uclZandakaKamokuNaibuID6.Location = New System.Drawing.Point(0, 95)
        Me.uclZandakaKamokuNaibuID6.Name = "uclZandakaKamokuNaibuID6"
        Me.uclZandakaKamokuNaibuID6.Size = New System.Drawing.Size(96, 20)
        Me.uclZandakaKamokuNaibuID6.TabIndex = 5
        Me.uclZandakaKamokuNaibuID6.Tag = "6"
        '
        'txtHyojiName9
        '
        Me.txtHyojiName9.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiName9.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName9.Location = New System.Drawing.Point(94, 152)
        Me.txtHyojiName9.Name = "txtHyojiName9"
        Me.txtHyojiName9.ReadOnly = True
        Me.txtHyojiName9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtHyojiName9.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName9.TabIndex = 228
        Me.txtHyojiName9.TabStop = False
        Me.txtHyojiName9.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclZandakaKamokuNaibuID7
        '
        Me.uclZandakaKamokuNaibuID7.HojoGuideData = Nothing
        Me.uclZandakaKamokuNaibuID7.HojoModified = False
        Me.uclZandakaKamokuNaibuID7.KamokuGuideData = Nothing
        Me.uclZandakaKamokuNaibuID7.KamokuModified = False
        Me.uclZandakaKamokuNaibuID7.Location = New System.Drawing.Point(0, 114)
        Me.uclZandakaKamokuNaibuID7.Name = "uclZandakaKamokuNaibuID7"
        Me.uclZandakaKamokuNaibuID7.Size = New System.Drawing.Size(96, 20)
        Me.uclZandakaKamokuNaibuID7.TabIndex = 6
        Me.uclZandakaKamokuNaibuID7.Tag = "7"
        '
        'txtHyojiHojoName8
        '
        Me.txtHyojiHojoName8.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiHojoName8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiHojoName8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiHojoName8.Location = New System.Drawing.Point(229, 133)
        Me.txtHyojiHojoName8.Name = "txtHyojiHojoName8"
        Me.txtHyojiHojoName8.ReadOnly = True
        Me.txtHyojiHojoName8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtHyojiHojoName8.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiHojoName8.TabIndex = 227
        Me.txtHyojiHojoName8.TabStop = False
        Me.txtHyojiHojoName8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclZandakaKamokuNaibuID8
        '
        Me.uclZandakaKamokuNaibuID8.HojoGuideData = Nothing
        Me.uclZandakaKamokuNaibuID8.HojoModified = False
        Me.uclZandakaKamokuNaibuID8.KamokuGuideData = Nothing
        Me.uclZandakaKamokuNaibuID8.KamokuModified = False
        Me.uclZandakaKamokuNaibuID8.Location = New System.Drawing.Point(0, 133)
        Me.uclZandakaKamokuNaibuID8.Name = "uclZandakaKamokuNaibuID8"
        Me.uclZandakaKamokuNaibuID8.Size = New System.Drawing.Size(96, 20)
        Me.uclZandakaKamokuNaibuID8.TabIndex = 7
        Me.uclZandakaKamokuNaibuID8.Tag = "8"
        '
        'uclZandakaKamokuNaibuID9
        '
        Me.uclZandakaKamokuNaibuID9.HojoGuideData = Nothing
        Me.uclZandakaKamokuNaibuID9.HojoModified = False
        Me.uclZandakaKamokuNaibuID9.KamokuGuideData = Nothing
        Me.uclZandakaKamokuNaibuID9.KamokuModified = False
        Me.uclZandakaKamokuNaibuID9.Location = New System.Drawing.Point(0, 152)
        Me.uclZandakaKamokuNaibuID9.Name = "uclZandakaKamokuNaibuID9"
        Me.uclZandakaKamokuNaibuID9.Size = New System.Drawing.Size(96, 20)
        Me.uclZandakaKamokuNaibuID9.TabIndex = 8
        Me.uclZandakaKamokuNaibuID9.Tag = "9"
        '
        'txtHyojiHojoName7
        '
        Me.txtHyojiHojoName7.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiHojoName7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiHojoName7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiHojoName7.Location = New System.Drawing.Point(229, 114)
        Me.txtHyojiHojoName7.Name = "txtHyojiHojoName7"
        Me.txtHyojiHojoName7.ReadOnly = True
        Me.txtHyojiHojoName7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtHyojiHojoName7.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiHojoName7.TabIndex = 225
        Me.txtHyojiHojoName7.TabStop = False
        Me.txtHyojiHojoName7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclZandakaKamokuNaibuID10
        '
        Me.uclZandakaKamokuNaibuID10.HojoGuideData = Nothing
        Me.uclZandakaKamokuNaibuID10.HojoModified = False
        Me.uclZandakaKamokuNaibuID10.KamokuGuideData = Nothing
        Me.uclZandakaKamokuNaibuID10.KamokuModified = False
        Me.uclZandakaKamokuNaibuID10.Location = New System.Drawing.Point(0, 171)
        Me.uclZandakaKamokuNaibuID10.Name = "uclZandakaKamokuNaibuID10"
        Me.uclZandakaKamokuNaibuID10.Size = New System.Drawing.Size(96, 20)
        Me.uclZandakaKamokuNaibuID10.TabIndex = 9
        Me.uclZandakaKamokuNaibuID10.Tag = "10"
        '
        'txtHyojiHojoName6
        '
        Me.txtHyojiHojoName6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiHojoName6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiHojoName6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiHojoName6.Location = New System.Drawing.Point(229, 95)
        Me.txtHyojiHojoName6.Name = "txtHyojiHojoName6"
        Me.txtHyojiHojoName6.ReadOnly = True
        Me.txtHyojiHojoName6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtHyojiHojoName6.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiHojoName6.TabIndex = 223
        Me.txtHyojiHojoName6.TabStop = False
        Me.txtHyojiHojoName6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtHyojiHojoName1
        '
        Me.txtHyojiHojoName1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiHojoName1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiHojoName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiHojoName1.Location = New System.Drawing.Point(229, 0)
        Me.txtHyojiHojoName1.Name = "txtHyojiHojoName1"
        Me.txtHyojiHojoName1.ReadOnly = True
        Me.txtHyojiHojoName1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtHyojiHojoName1.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiHojoName1.TabIndex = 196
        Me.txtHyojiHojoName1.TabStop = False
        Me.txtHyojiHojoName1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineColor = System.Drawing.Color.SteelBlue
        Me.JalnorexLine9.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine9.Location = New System.Drawing.Point(40, 171)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(15, 1)
        Me.JalnorexLine9.TabIndex = 221
        Me.JalnorexLine9.TabStop = False
        '
        'txtHyojiHojoName2
        '
        Me.txtHyojiHojoName2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiHojoName2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiHojoName2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiHojoName2.Location = New System.Drawing.Point(229, 19)
        Me.txtHyojiHojoName2.Name = "txtHyojiHojoName2"
        Me.txtHyojiHojoName2.ReadOnly = True
        Me.txtHyojiHojoName2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtHyojiHojoName2.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiHojoName2.TabIndex = 198
        Me.txtHyojiHojoName2.TabStop = False
        Me.txtHyojiHojoName2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineColor = System.Drawing.Color.SteelBlue
        Me.JalnorexLine8.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine8.Location = New System.Drawing.Point(40, 152)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(15, 1)
        Me.JalnorexLine8.TabIndex = 220
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineColor = System.Drawing.Color.SteelBlue
        Me.JalnorexLine7.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine7.Location = New System.Drawing.Point(40, 133)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(15, 1)
        Me.JalnorexLine7.TabIndex = 219
        Me.JalnorexLine7.TabStop = False
        '
        'txtHyojiHojoName3
        '
        Me.txtHyojiHojoName3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiHojoName3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiHojoName3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiHojoName3.Location = New System.Drawing.Point(229, 38)
        Me.txtHyojiHojoName3.Name = "txtHyojiHojoName3"
        Me.txtHyojiHojoName3.ReadOnly = True
        Me.txtHyojiHojoName3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtHyojiHojoName3.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiHojoName3.TabIndex = 200
        Me.txtHyojiHojoName3.TabStop = False
        Me.txtHyojiHojoName3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineColor = System.Drawing.Color.SteelBlue
        Me.JalnorexLine6.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine6.Location = New System.Drawing.Point(40, 114)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(15, 1)
        Me.JalnorexLine6.TabIndex = 218
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineColor = System.Drawing.Color.SteelBlue
        Me.JalnorexLine5.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine5.Location = New System.Drawing.Point(40, 95)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(15, 1)
        Me.JalnorexLine5.TabIndex = 217
        Me.JalnorexLine5.TabStop = False
        '
        'txtHyojiHojoName4
        '
        Me.txtHyojiHojoName4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiHojoName4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiHojoName4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiHojoName4.Location = New System.Drawing.Point(229, 57)
        Me.txtHyojiHojoName4.Name = "txtHyojiHojoName4"
        Me.txtHyojiHojoName4.ReadOnly = True
        Me.txtHyojiHojoName4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtHyojiHojoName4.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiHojoName4.TabIndex = 202
        Me.txtHyojiHojoName4.TabStop = False
        Me.txtHyojiHojoName4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineColor = System.Drawing.Color.SteelBlue
        Me.JalnorexLine4.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine4.Location = New System.Drawing.Point(40, 76)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(15, 1)
        Me.JalnorexLine4.TabIndex = 216
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineColor = System.Drawing.Color.SteelBlue
        Me.JalnorexLine3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine3.Location = New System.Drawing.Point(40, 57)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(15, 1)
        Me.JalnorexLine3.TabIndex = 215
        Me.JalnorexLine3.TabStop = False
        '
        'txtHyojiHojoName5
        '
        Me.txtHyojiHojoName5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiHojoName5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiHojoName5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiHojoName5.Location = New System.Drawing.Point(229, 76)
        Me.txtHyojiHojoName5.Name = "txtHyojiHojoName5"
        Me.txtHyojiHojoName5.ReadOnly = True
        Me.txtHyojiHojoName5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtHyojiHojoName5.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiHojoName5.TabIndex = 204
        Me.txtHyojiHojoName5.TabStop = False
        Me.txtHyojiHojoName5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineColor = System.Drawing.Color.SteelBlue
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine2.Location = New System.Drawing.Point(40, 38)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(15, 1)
        Me.JalnorexLine2.TabIndex = 214
        Me.JalnorexLine2.TabStop = False
        '
        'linKamokuHojoCode2
        '
        Me.linKamokuHojoCode2.LineColor = System.Drawing.Color.SteelBlue
        Me.linKamokuHojoCode2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.linKamokuHojoCode2.Location = New System.Drawing.Point(40, 19)
        Me.linKamokuHojoCode2.Name = "linKamokuHojoCode2"
        Me.linKamokuHojoCode2.Size = New System.Drawing.Size(15, 1)
        Me.linKamokuHojoCode2.TabIndex = 205
        Me.linKamokuHojoCode2.TabStop = False
        '
        'chkOptimumFont
        '
        Me.chkOptimumFont.Location = New System.Drawing.Point(152, 1)
        Me.chkOptimumFont.Name = "chkOptimumFont"
        Me.chkOptimumFont.Size = New System.Drawing.Size(215, 18)
        Me.chkOptimumFont.TabIndex = 0
        Me.chkOptimumFont.Text = "文字を表示枠に合わせて表示"
        '
        'lblZandakaDispKbn
        '
        Me.lblZandakaDispKbn.Location = New System.Drawing.Point(2, 0)
        Me.lblZandakaDispKbn.Name = "lblZandakaDispKbn"
        Me.lblZandakaDispKbn.Size = New System.Drawing.Size(103, 19)
        Me.lblZandakaDispKbn.TabIndex = 150
        Me.lblZandakaDispKbn.Text = "表示科目設定"
        '
        'lblHyojiHojoName
        '
        appearance1.BackColor = System.Drawing.SystemColors.Control
        appearance1.TextHAlignAsString = "Center"
        appearance1.TextVAlignAsString = "Middle"
        Me.lblHyojiHojoName.Appearance = appearance1
        Me.lblHyojiHojoName.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHyojiHojoName.Location = New System.Drawing.Point(229, 19)
        Me.lblHyojiHojoName.Name = "lblHyojiHojoName"
        Me.lblHyojiHojoName.Size = New System.Drawing.Size(136, 20)
        Me.lblHyojiHojoName.TabIndex = 232
        Me.lblHyojiHojoName.Text = "補助科目名称"
        '
        'linHeader2
        '
        Me.linHeader2.LineColor = System.Drawing.SystemColors.ControlDark
        Me.linHeader2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.linHeader2.Location = New System.Drawing.Point(39, 39)
        Me.linHeader2.Name = "linHeader2"
        Me.linHeader2.Size = New System.Drawing.Size(1, 18)
        Me.linHeader2.TabIndex = 209
        Me.linHeader2.TabStop = False
        '
        'linHeader1
        '
        Me.linHeader1.LineColor = System.Drawing.SystemColors.ControlDark
        Me.linHeader1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.linHeader1.Location = New System.Drawing.Point(1, 38)
        Me.linHeader1.Name = "linHeader1"
        Me.linHeader1.Size = New System.Drawing.Size(93, 1)
        Me.linHeader1.TabIndex = 210
        Me.linHeader1.TabStop = False
        '
        'linHeader0
        '
        Me.linHeader0.LineColor = System.Drawing.SystemColors.ControlDark
        Me.linHeader0.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.linHeader0.Location = New System.Drawing.Point(94, 20)
        Me.linHeader0.Name = "linHeader0"
        Me.linHeader0.Size = New System.Drawing.Size(1, 37)
        Me.linHeader0.TabIndex = 208
        Me.linHeader0.TabStop = False
        '
        'lblHyojiName
        '
        appearance2.BackColor = System.Drawing.SystemColors.Control
        appearance2.TextHAlignAsString = "Center"
        appearance2.TextVAlignAsString = "Middle"
        Me.lblHyojiName.Appearance = appearance2
        Me.lblHyojiName.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHyojiName.Location = New System.Drawing.Point(94, 19)
        Me.lblHyojiName.Name = "lblHyojiName"
        Me.lblHyojiName.Size = New System.Drawing.Size(136, 20)
        Me.lblHyojiName.TabIndex = 207
        Me.lblHyojiName.Text = "勘定科目名称"
        '
        'lblZandakaHojo
        '
        appearance3.BackColor = System.Drawing.SystemColors.Control
        appearance3.TextHAlignAsString = "Center"
        appearance3.TextVAlignAsString = "Middle"
        Me.lblZandakaHojo.Appearance = appearance3
        Me.lblZandakaHojo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblZandakaHojo.Location = New System.Drawing.Point(39, 19)
        Me.lblZandakaHojo.Name = "lblZandakaHojo"
        Me.lblZandakaHojo.Size = New System.Drawing.Size(56, 20)
        Me.lblZandakaHojo.TabIndex = 212
        Me.lblZandakaHojo.Text = "補助"
        '
    End Sub

End Class
