<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiKsChukiInput
    Inherits Framework.UI.TreePageBase2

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

    Friend WithEvents uclFixGuide As Framework.UI.JalnorexFixGuide
    Friend WithEvents chkChukiPrint As Framework.UI.JalnorexCheckEditor
    Friend WithEvents lblDaikoumokuColon As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblShokoumokuColon As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblChukiContentColon As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents rtfChukiContent As Framework.UI.JalnorexRichTextEditor
    Friend WithEvents txtDaikoumokuColumn As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtShokoumokuColumn As Framework.UI.JalnorexTextEditor
    Friend WithEvents cboDaikoumokuColumn As Framework.UI.JalnorexComboEditor

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide()
        Me.lblDaikoumokuColon = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblShokoumokuColon = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.txtDaikoumokuColumn = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtShokoumokuColumn = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.lblChukiContentColon = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.chkChukiPrint = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.rtfChukiContent = New Jalnorex.Ixvorio.Framework.UI.JalnorexRichTextEditor()
        Me.cboDaikoumokuColumn = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        CType(Me.txtDaikoumokuColumn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShokoumokuColumn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkChukiPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboDaikoumokuColumn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.Location = New System.Drawing.Point(735, 543)
        Me.btnAffirmation.TabIndex = 10
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 521)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 74)
        Me.uclFixGuide.TabIndex = 4
        Me.uclFixGuide.TabStop = False
        '
        'lblDaikoumokuColon
        '
        Me.lblDaikoumokuColon.Location = New System.Drawing.Point(16, 16)
        Me.lblDaikoumokuColon.Name = "lblDaikoumokuColon"
        Me.lblDaikoumokuColon.Size = New System.Drawing.Size(104, 20)
        Me.lblDaikoumokuColon.TabIndex = 65
        Me.lblDaikoumokuColon.TabStop = False
        Me.lblDaikoumokuColon.Text = "大項目名称"
        '
        'lblShokoumokuColon
        '
        Me.lblShokoumokuColon.Location = New System.Drawing.Point(16, 44)
        Me.lblShokoumokuColon.Name = "lblShokoumokuColon"
        Me.lblShokoumokuColon.Size = New System.Drawing.Size(104, 20)
        Me.lblShokoumokuColon.TabIndex = 66
        Me.lblShokoumokuColon.TabStop = False
        Me.lblShokoumokuColon.Text = "小項目名称"
        '
        'txtDaikoumokuColumn
        '
        Me.txtDaikoumokuColumn.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDaikoumokuColumn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDaikoumokuColumn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDaikoumokuColumn.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtDaikoumokuColumn.Location = New System.Drawing.Point(128, 16)
        Me.txtDaikoumokuColumn.MaxLength = 74
        Me.txtDaikoumokuColumn.Name = "txtDaikoumokuColumn"
        Me.txtDaikoumokuColumn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDaikoumokuColumn.Size = New System.Drawing.Size(600, 20)
        Me.txtDaikoumokuColumn.TabIndex = 0
        Me.txtDaikoumokuColumn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtShokoumokuColumn
        '
        Me.txtShokoumokuColumn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShokoumokuColumn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShokoumokuColumn.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShokoumokuColumn.Location = New System.Drawing.Point(144, 44)
        Me.txtShokoumokuColumn.MaxLength = 66
        Me.txtShokoumokuColumn.Name = "txtShokoumokuColumn"
        Me.txtShokoumokuColumn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShokoumokuColumn.Size = New System.Drawing.Size(536, 20)
        Me.txtShokoumokuColumn.TabIndex = 1
        Me.txtShokoumokuColumn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'lblChukiContentColon
        '
        Me.lblChukiContentColon.Location = New System.Drawing.Point(16, 72)
        Me.lblChukiContentColon.Name = "lblChukiContentColon"
        Me.lblChukiContentColon.Size = New System.Drawing.Size(104, 20)
        Me.lblChukiContentColon.TabIndex = 69
        Me.lblChukiContentColon.TabStop = False
        Me.lblChukiContentColon.Text = "注記内容"
        '
        'chkChukiPrint
        '
        Me.chkChukiPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkChukiPrint.Checked = True
        Me.chkChukiPrint.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkChukiPrint.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkChukiPrint.Location = New System.Drawing.Point(128, 430)
        Me.chkChukiPrint.Name = "chkChukiPrint"
        Me.chkChukiPrint.Size = New System.Drawing.Size(144, 20)
        Me.chkChukiPrint.TabIndex = 3
        Me.chkChukiPrint.Text = "この注記を印刷する"
        '
        'rtfChukiContent
        '
        Me.rtfChukiContent.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.rtfChukiContent.DetectUrls = False
        Me.rtfChukiContent.Font = New System.Drawing.Font("ＭＳ 明朝", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rtfChukiContent.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.rtfChukiContent.Location = New System.Drawing.Point(128, 72)
        Me.rtfChukiContent.MaxLength = 8000
        Me.rtfChukiContent.Name = "rtfChukiContent"
        Me.rtfChukiContent.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.rtfChukiContent.Size = New System.Drawing.Size(664, 346)
        Me.rtfChukiContent.TabIndex = 2
        '
        'cboDaikoumokuColumn
        '
        Me.cboDaikoumokuColumn.ControlEffect = GrapeCity.Win.Input.ControlEffect.Hilite
        Me.cboDaikoumokuColumn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboDaikoumokuColumn.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cboDaikoumokuColumn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "この計算書類は、中小企業の会計に関する指針によって作成しています。", Nothing, "0", System.Drawing.Color.Transparent, True, Nothing, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "この計算書類は、「中小企業の会計に関する基本要領」によって作成しています。", Nothing, "1", System.Drawing.Color.Transparent, True, Nothing, Nothing, True)})
        Me.cboDaikoumokuColumn.Location = New System.Drawing.Point(128, 16)
        Me.cboDaikoumokuColumn.MaxLength = 74
        Me.cboDaikoumokuColumn.Name = "cboDaikoumokuColumn"
        Me.cboDaikoumokuColumn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboDaikoumokuColumn.Size = New System.Drawing.Size(618, 20)
        Me.cboDaikoumokuColumn.TabIndex = 0
        Me.cboDaikoumokuColumn.Value = ""
        '
        'frmZaiKsChukiInput
        '
        Me.Controls.Add(Me.cboDaikoumokuColumn)
        Me.Controls.Add(Me.rtfChukiContent)
        Me.Controls.Add(Me.chkChukiPrint)
        Me.Controls.Add(Me.lblChukiContentColon)
        Me.Controls.Add(Me.txtShokoumokuColumn)
        Me.Controls.Add(Me.txtDaikoumokuColumn)
        Me.Controls.Add(Me.lblShokoumokuColon)
        Me.Controls.Add(Me.lblDaikoumokuColon)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "frmZaiKsChukiInput"
        Me.RaisePageSelect = True
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.lblDaikoumokuColon, 0)
        Me.Controls.SetChildIndex(Me.lblShokoumokuColon, 0)
        Me.Controls.SetChildIndex(Me.txtDaikoumokuColumn, 0)
        Me.Controls.SetChildIndex(Me.txtShokoumokuColumn, 0)
        Me.Controls.SetChildIndex(Me.lblChukiContentColon, 0)
        Me.Controls.SetChildIndex(Me.chkChukiPrint, 0)
        Me.Controls.SetChildIndex(Me.rtfChukiContent, 0)
        Me.Controls.SetChildIndex(Me.cboDaikoumokuColumn, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        CType(Me.txtDaikoumokuColumn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShokoumokuColumn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkChukiPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboDaikoumokuColumn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
