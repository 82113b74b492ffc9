Partial Class frmZaiSpKamokuTaikeiHenko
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

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmZaiSpKamokuTaikeiHenko))
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.lblGenzaiShiyoKamokuTaikei = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.dgdGenzaiShiyoKamokuTaikei = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx()
        Me.lblHenkoKamokuTaikei = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.dgdHenkoKamokuTaikei = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx()
        Me.btnUpdate = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.gpbSeizoGenkaKamokuSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optSeizoGenkaKamoku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optSeizoGenkaKamoku0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbShokichiKomokuSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.chkKamokuUchiwakeKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.chkDetailOutputSetteiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.chkRensoTekiyoKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.chkKamokuNameKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.chkKamokuCodeKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.chkShohizeiInfoKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        CType(Me.dgdGenzaiShiyoKamokuTaikei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgdHenkoKamokuTaikei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbSeizoGenkaKamokuSettei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSeizoGenkaKamokuSettei.SuspendLayout()
        CType(Me.gpbShokichiKomokuSettei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShokichiKomokuSettei.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.Name = "btnBaseAffirmation"
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "開始"
        Me.uclBaseFunction.Name = "uclBaseFunction"
        '
        'staBaseStatusBar
        '
        Me.staBaseStatusBar.Name = "staBaseStatusBar"
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        Me.uclBaseHeader.Name = "uclBaseHeader"
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.DockPadding.All = 1
        Me.uclBaseFixGuide.FixGuideString = ""
        Me.uclBaseFixGuide.Location = New System.Drawing.Point(0, 561)
        Me.uclBaseFixGuide.Name = "uclBaseFixGuide"
        Me.uclBaseFixGuide.Size = New System.Drawing.Size(1016, 75)
        Me.uclBaseFixGuide.TabIndex = 3
        Me.uclBaseFixGuide.TabStop = False
        Me.uclBaseFixGuide.UseConfirmArea = False
        '
        'lblGenzaiShiyoKamokuTaikei
        '
        Appearance4.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblGenzaiShiyoKamokuTaikei.Appearance = Appearance4
        Me.lblGenzaiShiyoKamokuTaikei.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGenzaiShiyoKamokuTaikei.Location = New System.Drawing.Point(16, 48)
        Me.lblGenzaiShiyoKamokuTaikei.Name = "lblGenzaiShiyoKamokuTaikei"
        Me.lblGenzaiShiyoKamokuTaikei.Size = New System.Drawing.Size(173, 20)
        Me.lblGenzaiShiyoKamokuTaikei.TabIndex = 61
        Me.lblGenzaiShiyoKamokuTaikei.Text = "現在使用している科目体系"
        '
        'dgdGenzaiShiyoKamokuTaikei
        '
        Me.dgdGenzaiShiyoKamokuTaikei.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdGenzaiShiyoKamokuTaikei.ColumnHeaders.Highlight = False
        Me.dgdGenzaiShiyoKamokuTaikei.Data = CType(resources.GetObject("dgdGenzaiShiyoKamokuTaikei.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdGenzaiShiyoKamokuTaikei.DisabledBackColor = System.Drawing.Color.Empty
        Me.dgdGenzaiShiyoKamokuTaikei.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.dgdGenzaiShiyoKamokuTaikei.EditType = GrapeCity.Win.ElTabelle.EditType.DropDown
        Me.dgdGenzaiShiyoKamokuTaikei.ExitOnArrows = True
        Me.dgdGenzaiShiyoKamokuTaikei.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.MultiRowSheetHelpKind.None
        Me.dgdGenzaiShiyoKamokuTaikei.KeepHighlighted = False
        Me.dgdGenzaiShiyoKamokuTaikei.Location = New System.Drawing.Point(16, 75)
        Me.dgdGenzaiShiyoKamokuTaikei.MaxMRows = 1
        Me.dgdGenzaiShiyoKamokuTaikei.Name = "dgdGenzaiShiyoKamokuTaikei"
        Me.dgdGenzaiShiyoKamokuTaikei.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdGenzaiShiyoKamokuTaikei.RowHeaders.Highlight = False
        Me.dgdGenzaiShiyoKamokuTaikei.RowHeaders.MaxMHeaders = 1
        Me.dgdGenzaiShiyoKamokuTaikei.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdGenzaiShiyoKamokuTaikei.ScrollBarStyle = GrapeCity.Win.ElTabelle.ScrollBarStyle.Normal
        Me.dgdGenzaiShiyoKamokuTaikei.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.Table
        Me.dgdGenzaiShiyoKamokuTaikei.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.All
        Me.dgdGenzaiShiyoKamokuTaikei.Size = New System.Drawing.Size(525, 44)
        Me.dgdGenzaiShiyoKamokuTaikei.TabIndex = 0
        Me.dgdGenzaiShiyoKamokuTaikei.TabStop = False
        Me.dgdGenzaiShiyoKamokuTaikei.ViewMode = GrapeCity.Win.ElTabelle.MViewMode.NonScrollable
        '
        'lblHenkoKamokuTaikei
        '
        Appearance2.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblHenkoKamokuTaikei.Appearance = Appearance2
        Me.lblHenkoKamokuTaikei.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHenkoKamokuTaikei.Location = New System.Drawing.Point(16, 150)
        Me.lblHenkoKamokuTaikei.Name = "lblHenkoKamokuTaikei"
        Me.lblHenkoKamokuTaikei.Size = New System.Drawing.Size(120, 20)
        Me.lblHenkoKamokuTaikei.TabIndex = 62
        Me.lblHenkoKamokuTaikei.Text = "変更する科目体系"
        '
        'dgdHenkoKamokuTaikei
        '
        Me.dgdHenkoKamokuTaikei.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdHenkoKamokuTaikei.ColumnHeaders.Highlight = False
        Me.dgdHenkoKamokuTaikei.Data = CType(resources.GetObject("dgdHenkoKamokuTaikei.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdHenkoKamokuTaikei.DisabledBackColor = System.Drawing.Color.Empty
        Me.dgdHenkoKamokuTaikei.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.dgdHenkoKamokuTaikei.EditType = GrapeCity.Win.ElTabelle.EditType.DropDown
        Me.dgdHenkoKamokuTaikei.ExitOnArrows = True
        Me.dgdHenkoKamokuTaikei.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.MultiRowSheetHelpKind.None
        Me.dgdHenkoKamokuTaikei.KeepHighlighted = False
        Me.dgdHenkoKamokuTaikei.Location = New System.Drawing.Point(16, 172)
        Me.dgdHenkoKamokuTaikei.MaxMRows = 1
        Me.dgdHenkoKamokuTaikei.Name = "dgdHenkoKamokuTaikei"
        Me.dgdHenkoKamokuTaikei.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdHenkoKamokuTaikei.RowHeaders.Highlight = False
        Me.dgdHenkoKamokuTaikei.RowHeaders.MaxMHeaders = 1
        Me.dgdHenkoKamokuTaikei.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdHenkoKamokuTaikei.ScrollBarStyle = GrapeCity.Win.ElTabelle.ScrollBarStyle.Normal
        Me.dgdHenkoKamokuTaikei.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.Table
        Me.dgdHenkoKamokuTaikei.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.All
        Me.dgdHenkoKamokuTaikei.Size = New System.Drawing.Size(525, 44)
        Me.dgdHenkoKamokuTaikei.TabIndex = 1
        Me.dgdHenkoKamokuTaikei.TabStop = False
        Me.dgdHenkoKamokuTaikei.ViewMode = GrapeCity.Win.ElTabelle.MViewMode.NonScrollable
        '
        'btnUpdate
        '
        Me.btnUpdate.ExecuteEnterClick = False
        Me.btnUpdate.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnUpdate.Location = New System.Drawing.Point(560, 184)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(88, 32)
        Me.btnUpdate.TabIndex = 2
        Me.btnUpdate.Text = "変更"
        '
        'gpbSeizoGenkaKamokuSettei
        '
        Me.gpbSeizoGenkaKamokuSettei.Controls.Add(Me.optSeizoGenkaKamoku1)
        Me.gpbSeizoGenkaKamokuSettei.Controls.Add(Me.optSeizoGenkaKamoku0)
        Me.gpbSeizoGenkaKamokuSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbSeizoGenkaKamokuSettei.HeaderAppearance = Appearance1
        Me.gpbSeizoGenkaKamokuSettei.Location = New System.Drawing.Point(24, 400)
        Me.gpbSeizoGenkaKamokuSettei.Name = "gpbSeizoGenkaKamokuSettei"
        Me.gpbSeizoGenkaKamokuSettei.Size = New System.Drawing.Size(304, 56)
        Me.gpbSeizoGenkaKamokuSettei.SupportThemes = False
        Me.gpbSeizoGenkaKamokuSettei.TabIndex = 63
        Me.gpbSeizoGenkaKamokuSettei.Text = "製造原価科目"
        '
        'optSeizoGenkaKamoku1
        '
        Me.optSeizoGenkaKamoku1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optSeizoGenkaKamoku1.Location = New System.Drawing.Point(168, 24)
        Me.optSeizoGenkaKamoku1.Name = "optSeizoGenkaKamoku1"
        Me.optSeizoGenkaKamoku1.TabIndex = 10
        Me.optSeizoGenkaKamoku1.Text = "使用しない"
        '
        'optSeizoGenkaKamoku0
        '
        Me.optSeizoGenkaKamoku0.Checked = True
        Me.optSeizoGenkaKamoku0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optSeizoGenkaKamoku0.Location = New System.Drawing.Point(40, 24)
        Me.optSeizoGenkaKamoku0.Name = "optSeizoGenkaKamoku0"
        Me.optSeizoGenkaKamoku0.TabIndex = 9
        Me.optSeizoGenkaKamoku0.TabStop = True
        Me.optSeizoGenkaKamoku0.Text = "使用する"
        '
        'gpbShokichiKomokuSettei
        '
        Me.gpbShokichiKomokuSettei.Controls.Add(Me.chkKamokuUchiwakeKbn)
        Me.gpbShokichiKomokuSettei.Controls.Add(Me.chkDetailOutputSetteiKbn)
        Me.gpbShokichiKomokuSettei.Controls.Add(Me.chkRensoTekiyoKbn)
        Me.gpbShokichiKomokuSettei.Controls.Add(Me.chkKamokuNameKbn)
        Me.gpbShokichiKomokuSettei.Controls.Add(Me.chkKamokuCodeKbn)
        Me.gpbShokichiKomokuSettei.Controls.Add(Me.chkShohizeiInfoKbn)
        Me.gpbShokichiKomokuSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance5.ForeColor = System.Drawing.Color.Blue
        Me.gpbShokichiKomokuSettei.HeaderAppearance = Appearance5
        Me.gpbShokichiKomokuSettei.Location = New System.Drawing.Point(24, 240)
        Me.gpbShokichiKomokuSettei.Name = "gpbShokichiKomokuSettei"
        Me.gpbShokichiKomokuSettei.Size = New System.Drawing.Size(432, 135)
        Me.gpbShokichiKomokuSettei.SupportThemes = False
        Me.gpbShokichiKomokuSettei.TabIndex = 62
        Me.gpbShokichiKomokuSettei.Text = "変更項目設定（値を変更する場合はチェックをつけてください）"
        '
        'chkKamokuUchiwakeKbn
        '
        Me.chkKamokuUchiwakeKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkKamokuUchiwakeKbn.Location = New System.Drawing.Point(224, 64)
        Me.chkKamokuUchiwakeKbn.Name = "chkKamokuUchiwakeKbn"
        Me.chkKamokuUchiwakeKbn.Size = New System.Drawing.Size(184, 20)
        Me.chkKamokuUchiwakeKbn.TabIndex = 7
        Me.chkKamokuUchiwakeKbn.Text = "内訳表題情報"
        '
        'chkDetailOutputSetteiKbn
        '
        Me.chkDetailOutputSetteiKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkDetailOutputSetteiKbn.Location = New System.Drawing.Point(224, 24)
        Me.chkDetailOutputSetteiKbn.Name = "chkDetailOutputSetteiKbn"
        Me.chkDetailOutputSetteiKbn.Size = New System.Drawing.Size(184, 20)
        Me.chkDetailOutputSetteiKbn.TabIndex = 6
        Me.chkDetailOutputSetteiKbn.Text = "詳細出力設定情報"
        '
        'chkRensoTekiyoKbn
        '
        Me.chkRensoTekiyoKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkRensoTekiyoKbn.Location = New System.Drawing.Point(224, 104)
        Me.chkRensoTekiyoKbn.Name = "chkRensoTekiyoKbn"
        Me.chkRensoTekiyoKbn.Size = New System.Drawing.Size(184, 20)
        Me.chkRensoTekiyoKbn.TabIndex = 8
        Me.chkRensoTekiyoKbn.Text = "連想摘要情報"
        '
        'chkKamokuNameKbn
        '
        Me.chkKamokuNameKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkKamokuNameKbn.Location = New System.Drawing.Point(40, 64)
        Me.chkKamokuNameKbn.Name = "chkKamokuNameKbn"
        Me.chkKamokuNameKbn.Size = New System.Drawing.Size(160, 20)
        Me.chkKamokuNameKbn.TabIndex = 4
        Me.chkKamokuNameKbn.Text = "科目名称"
        '
        'chkKamokuCodeKbn
        '
        Me.chkKamokuCodeKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkKamokuCodeKbn.Location = New System.Drawing.Point(40, 24)
        Me.chkKamokuCodeKbn.Name = "chkKamokuCodeKbn"
        Me.chkKamokuCodeKbn.Size = New System.Drawing.Size(168, 20)
        Me.chkKamokuCodeKbn.TabIndex = 3
        Me.chkKamokuCodeKbn.Text = "科目コード"
        '
        'chkShohizeiInfoKbn
        '
        Me.chkShohizeiInfoKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkShohizeiInfoKbn.Location = New System.Drawing.Point(40, 104)
        Me.chkShohizeiInfoKbn.Name = "chkShohizeiInfoKbn"
        Me.chkShohizeiInfoKbn.Size = New System.Drawing.Size(152, 20)
        Me.chkShohizeiInfoKbn.TabIndex = 5
        Me.chkShohizeiInfoKbn.Text = "消費税情報項目"
        '
        'frmZaiSpKamokuTaikeiHenko
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.gpbShokichiKomokuSettei)
        Me.Controls.Add(Me.gpbSeizoGenkaKamokuSettei)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.dgdHenkoKamokuTaikei)
        Me.Controls.Add(Me.lblHenkoKamokuTaikei)
        Me.Controls.Add(Me.dgdGenzaiShiyoKamokuTaikei)
        Me.Controls.Add(Me.lblGenzaiShiyoKamokuTaikei)
        Me.Name = "frmZaiSpKamokuTaikeiHenko"
        Me.Text = "科目体系変更"
        Me.UseConfirmArea = False
        Me.UseExclusion = True
        Me.Controls.SetChildIndex(Me.lblGenzaiShiyoKamokuTaikei, 0)
        Me.Controls.SetChildIndex(Me.dgdGenzaiShiyoKamokuTaikei, 0)
        Me.Controls.SetChildIndex(Me.lblHenkoKamokuTaikei, 0)
        Me.Controls.SetChildIndex(Me.dgdHenkoKamokuTaikei, 0)
        Me.Controls.SetChildIndex(Me.btnUpdate, 0)
        Me.Controls.SetChildIndex(Me.gpbSeizoGenkaKamokuSettei, 0)
        Me.Controls.SetChildIndex(Me.gpbShokichiKomokuSettei, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        CType(Me.dgdGenzaiShiyoKamokuTaikei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgdHenkoKamokuTaikei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbSeizoGenkaKamokuSettei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSeizoGenkaKamokuSettei.ResumeLayout(False)
        CType(Me.gpbShokichiKomokuSettei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShokichiKomokuSettei.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents lblGenzaiShiyoKamokuTaikei As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Private WithEvents dgdGenzaiShiyoKamokuTaikei As Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
    Private WithEvents lblHenkoKamokuTaikei As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Private WithEvents dgdHenkoKamokuTaikei As Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
    Private WithEvents btnUpdate As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents gpbSeizoGenkaKamokuSettei As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents optSeizoGenkaKamoku1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optSeizoGenkaKamoku0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents chkKamokuNameKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkKamokuCodeKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkShohizeiInfoKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkKamokuUchiwakeKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkDetailOutputSetteiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkRensoTekiyoKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents gpbShokichiKomokuSettei As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox

End Class
