Partial Class frmZaiSpShosaiOutputSetteiInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer
    Friend WithEvents gpbShosaiSeizogenkaHyodai As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblShosaiSeizogenkaHyodai As Framework.UI.JalnorexLabel
    Friend WithEvents gpbShosaiFugoKbn As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblShosaiFugoKbn As Framework.UI.JalnorexLabel
    Friend WithEvents optShosaiFugoKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optShosaiFugoKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents lblChohyoBetuSetteiInfo As Framework.UI.JalnorexLabel
    Friend WithEvents dgdChohyoBetuSetteiInfo As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents lblCommonSetteiInfo As Framework.UI.JalnorexLabel
    Friend WithEvents lblShosaiFugoKbn2 As Framework.UI.JalnorexLabel
    Friend WithEvents txtShosaiSeizogenkaHyodai As Framework.UI.JalnorexTextEditor
    Friend WithEvents shtChohyoBetuSetteiInfo As Framework.UI.JalnorexSheetEx

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim SheetToolTipDataCollection1 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiSpShosaiOutputSetteiInput))
        Me.lblCommonSetteiInfo = New Framework.UI.JalnorexLabel()
        Me.gpbShosaiSeizogenkaHyodai = New Framework.UI.JalnorexGroupBox()
        Me.txtShosaiSeizogenkaHyodai = New Framework.UI.JalnorexTextEditor()
        Me.lblShosaiSeizogenkaHyodai = New Framework.UI.JalnorexLabel()
        Me.gpbShosaiFugoKbn = New Framework.UI.JalnorexGroupBox()
        Me.lblShosaiFugoKbn2 = New Framework.UI.JalnorexLabel()
        Me.optShosaiFugoKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optShosaiFugoKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.lblShosaiFugoKbn = New Framework.UI.JalnorexLabel()
        Me.lblChohyoBetuSetteiInfo = New Framework.UI.JalnorexLabel()
        Me.dgdChohyoBetuSetteiInfo = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtChohyoBetuSetteiInfo = New Framework.UI.JalnorexSheetEx()
        CType(Me.gpbShosaiSeizogenkaHyodai, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShosaiSeizogenkaHyodai.SuspendLayout()
        CType(Me.txtShosaiSeizogenkaHyodai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbShosaiFugoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShosaiFugoKbn.SuspendLayout()
        Me.dgdChohyoBetuSetteiInfo.SuspendLayout()
        CType(Me.shtChohyoBetuSetteiInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.TabIndex = 4
        '
        'lblCommonSetteiInfo
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblCommonSetteiInfo.Appearance = Appearance1
        Me.lblCommonSetteiInfo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCommonSetteiInfo.JustifyFull = True
        Me.lblCommonSetteiInfo.Location = New System.Drawing.Point(16, 48)
        Me.lblCommonSetteiInfo.Name = "lblCommonSetteiInfo"
        Me.lblCommonSetteiInfo.Size = New System.Drawing.Size(100, 20)
        Me.lblCommonSetteiInfo.TabIndex = 61
        Me.lblCommonSetteiInfo.Text = "共通設定情報"
        '
        'gpbShosaiSeizogenkaHyodai
        '
        Me.gpbShosaiSeizogenkaHyodai.Controls.Add(Me.txtShosaiSeizogenkaHyodai)
        Me.gpbShosaiSeizogenkaHyodai.Controls.Add(Me.lblShosaiSeizogenkaHyodai)
        Me.gpbShosaiSeizogenkaHyodai.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbShosaiSeizogenkaHyodai.HeaderAppearance = Appearance2
        Me.gpbShosaiSeizogenkaHyodai.Location = New System.Drawing.Point(32, 80)
        Me.gpbShosaiSeizogenkaHyodai.Name = "gpbShosaiSeizogenkaHyodai"
        Me.gpbShosaiSeizogenkaHyodai.Size = New System.Drawing.Size(380, 56)
        Me.gpbShosaiSeizogenkaHyodai.TabIndex = 1
        Me.gpbShosaiSeizogenkaHyodai.Text = "表題情報"
        '
        'txtShosaiSeizogenkaHyodai
        '
        Me.txtShosaiSeizogenkaHyodai.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShosaiSeizogenkaHyodai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShosaiSeizogenkaHyodai.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShosaiSeizogenkaHyodai.Location = New System.Drawing.Point(177, 24)
        Me.txtShosaiSeizogenkaHyodai.MaxLength = 20
        Me.txtShosaiSeizogenkaHyodai.Name = "txtShosaiSeizogenkaHyodai"
        Me.txtShosaiSeizogenkaHyodai.OverflowTip = True
        Me.txtShosaiSeizogenkaHyodai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShosaiSeizogenkaHyodai.Size = New System.Drawing.Size(168, 20)
        Me.txtShosaiSeizogenkaHyodai.TabIndex = 1
        Me.txtShosaiSeizogenkaHyodai.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'lblShosaiSeizogenkaHyodai
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblShosaiSeizogenkaHyodai.Appearance = Appearance3
        Me.lblShosaiSeizogenkaHyodai.Location = New System.Drawing.Point(16, 24)
        Me.lblShosaiSeizogenkaHyodai.Name = "lblShosaiSeizogenkaHyodai"
        Me.lblShosaiSeizogenkaHyodai.Size = New System.Drawing.Size(160, 20)
        Me.lblShosaiSeizogenkaHyodai.TabIndex = 0
        Me.lblShosaiSeizogenkaHyodai.Text = "製造原価報告書の表題"
        '
        'gpbShosaiFugoKbn
        '
        Me.gpbShosaiFugoKbn.Controls.Add(Me.lblShosaiFugoKbn2)
        Me.gpbShosaiFugoKbn.Controls.Add(Me.optShosaiFugoKbn1)
        Me.gpbShosaiFugoKbn.Controls.Add(Me.optShosaiFugoKbn0)
        Me.gpbShosaiFugoKbn.Controls.Add(Me.lblShosaiFugoKbn)
        Me.gpbShosaiFugoKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance4.ForeColor = System.Drawing.Color.Blue
        Me.gpbShosaiFugoKbn.HeaderAppearance = Appearance4
        Me.gpbShosaiFugoKbn.Location = New System.Drawing.Point(32, 184)
        Me.gpbShosaiFugoKbn.Name = "gpbShosaiFugoKbn"
        Me.gpbShosaiFugoKbn.Size = New System.Drawing.Size(380, 88)
        Me.gpbShosaiFugoKbn.TabIndex = 2
        Me.gpbShosaiFugoKbn.Text = "負表現情報"
        '
        'lblShosaiFugoKbn2
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblShosaiFugoKbn2.Appearance = Appearance5
        Me.lblShosaiFugoKbn2.JustifyFull = True
        Me.lblShosaiFugoKbn2.Location = New System.Drawing.Point(32, 53)
        Me.lblShosaiFugoKbn2.Name = "lblShosaiFugoKbn2"
        Me.lblShosaiFugoKbn2.Size = New System.Drawing.Size(240, 20)
        Me.lblShosaiFugoKbn2.TabIndex = 3
        Me.lblShosaiFugoKbn2.Text = "※決算報告書は必ず""△""となります。"
        '
        'optShosaiFugoKbn1
        '
        Me.optShosaiFugoKbn1.Location = New System.Drawing.Point(300, 24)
        Me.optShosaiFugoKbn1.Name = "optShosaiFugoKbn1"
        Me.optShosaiFugoKbn1.Size = New System.Drawing.Size(55, 20)
        Me.optShosaiFugoKbn1.TabIndex = 2
        Me.optShosaiFugoKbn1.Text = """△"" "
        '
        'optShosaiFugoKbn0
        '
        Me.optShosaiFugoKbn0.Checked = True
        Me.optShosaiFugoKbn0.Location = New System.Drawing.Point(160, 24)
        Me.optShosaiFugoKbn0.Name = "optShosaiFugoKbn0"
        Me.optShosaiFugoKbn0.Size = New System.Drawing.Size(125, 20)
        Me.optShosaiFugoKbn0.TabIndex = 1
        Me.optShosaiFugoKbn0.TabStop = True
        Me.optShosaiFugoKbn0.Text = """－"" （マイナス）"
        '
        'lblShosaiFugoKbn
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblShosaiFugoKbn.Appearance = Appearance6
        Me.lblShosaiFugoKbn.JustifyFull = True
        Me.lblShosaiFugoKbn.Location = New System.Drawing.Point(16, 24)
        Me.lblShosaiFugoKbn.Name = "lblShosaiFugoKbn"
        Me.lblShosaiFugoKbn.Size = New System.Drawing.Size(128, 20)
        Me.lblShosaiFugoKbn.TabIndex = 0
        Me.lblShosaiFugoKbn.Text = "負の値の符号表現"
        '
        'lblChohyoBetuSetteiInfo
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblChohyoBetuSetteiInfo.Appearance = Appearance7
        Me.lblChohyoBetuSetteiInfo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChohyoBetuSetteiInfo.Location = New System.Drawing.Point(524, 48)
        Me.lblChohyoBetuSetteiInfo.Name = "lblChohyoBetuSetteiInfo"
        Me.lblChohyoBetuSetteiInfo.Size = New System.Drawing.Size(116, 20)
        Me.lblChohyoBetuSetteiInfo.TabIndex = 64
        Me.lblChohyoBetuSetteiInfo.Text = "帳表別設定情報"
        '
        'dgdChohyoBetuSetteiInfo
        '
        Me.dgdChohyoBetuSetteiInfo.Controls.Add(Me.shtChohyoBetuSetteiInfo)
        Me.dgdChohyoBetuSetteiInfo.KeepHighlighted = False
        Me.dgdChohyoBetuSetteiInfo.Location = New System.Drawing.Point(530, 80)
        Me.dgdChohyoBetuSetteiInfo.Name = "dgdChohyoBetuSetteiInfo"
        Me.dgdChohyoBetuSetteiInfo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdChohyoBetuSetteiInfo.ShowTabs = False
        Me.dgdChohyoBetuSetteiInfo.Size = New System.Drawing.Size(404, 304)
        Me.dgdChohyoBetuSetteiInfo.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdChohyoBetuSetteiInfo.TabIndex = 3
        '
        'shtChohyoBetuSetteiInfo
        '
        Me.shtChohyoBetuSetteiInfo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtChohyoBetuSetteiInfo.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.shtChohyoBetuSetteiInfo.Data = CType(resources.GetObject("shtChohyoBetuSetteiInfo.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtChohyoBetuSetteiInfo.HelpKind = CType(1, Framework.Data.FwkConst.SheetHelpKind)
        Me.shtChohyoBetuSetteiInfo.HoldBackColor = System.Drawing.Color.Empty
        Me.shtChohyoBetuSetteiInfo.HoldForeColor = System.Drawing.Color.Empty
        Me.shtChohyoBetuSetteiInfo.Location = New System.Drawing.Point(2, 2)
        Me.shtChohyoBetuSetteiInfo.Name = "shtChohyoBetuSetteiInfo"
        Me.shtChohyoBetuSetteiInfo.Size = New System.Drawing.Size(400, 300)
        Me.shtChohyoBetuSetteiInfo.TabIndex = 0
        Me.shtChohyoBetuSetteiInfo.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'frmZaiSpShosaiOutputSetteiInput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.dgdChohyoBetuSetteiInfo)
        Me.Controls.Add(Me.lblChohyoBetuSetteiInfo)
        Me.Controls.Add(Me.gpbShosaiFugoKbn)
        Me.Controls.Add(Me.gpbShosaiSeizogenkaHyodai)
        Me.Controls.Add(Me.lblCommonSetteiInfo)
        Me.Name = "frmZaiSpShosaiOutputSetteiInput"
        Me.Text = "詳細出力設定登録・訂正"
        Me.UseExclusion = True
        Me.Controls.SetChildIndex(Me.lblCommonSetteiInfo, 0)
        Me.Controls.SetChildIndex(Me.gpbShosaiSeizogenkaHyodai, 0)
        Me.Controls.SetChildIndex(Me.gpbShosaiFugoKbn, 0)
        Me.Controls.SetChildIndex(Me.lblChohyoBetuSetteiInfo, 0)
        Me.Controls.SetChildIndex(Me.dgdChohyoBetuSetteiInfo, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        CType(Me.gpbShosaiSeizogenkaHyodai, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShosaiSeizogenkaHyodai.ResumeLayout(False)
        CType(Me.txtShosaiSeizogenkaHyodai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbShosaiFugoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShosaiFugoKbn.ResumeLayout(False)
        Me.dgdChohyoBetuSetteiInfo.ResumeLayout(False)
        CType(Me.shtChohyoBetuSetteiInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
