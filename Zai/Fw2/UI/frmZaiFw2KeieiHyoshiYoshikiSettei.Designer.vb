Partial Class frmZaiFw2KeieiHyoshiYoshikiSettei
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

    'Form は Dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    Friend WithEvents lblTitle As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclFixGuide As Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
    Friend WithEvents txtKbHyoshiName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents uclKbHyoshiIchiranOutput As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclKbHyoshiName As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents chkKbHyoshiOutputKbn As Framework.UI.JalnorexCheckEditor
    Friend WithEvents pnlKbHyoshiIchiranOutput As Framework.UI.JalnorexPanel
    Friend WithEvents optKbHyoshiIchiranOutput1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKbHyoshiIchiranOutput0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbKeieiHyoshi As Framework.UI.JalnorexGroupBox
  
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.gpbKeieiHyoshi = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.txtKbHyoshiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.uclKbHyoshiIchiranOutput = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclKbHyoshiName = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.chkKbHyoshiOutputKbn = New Framework.UI.JalnorexCheckEditor
        Me.pnlKbHyoshiIchiranOutput = New Framework.UI.JalnorexPanel
        Me.optKbHyoshiIchiranOutput1 = New Framework.UI.JalnorexRadioButton
        Me.optKbHyoshiIchiranOutput0 = New Framework.UI.JalnorexRadioButton
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
        CType(Me.gpbKeieiHyoshi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKeieiHyoshi.SuspendLayout()
        CType(Me.txtKbHyoshiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkKbHyoshiOutputKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKbHyoshiIchiranOutput.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.MoveShiftEnter = True
        Me.btnAffirmation.TabIndex = 1
        '
        'lblTitle
        '
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblTitle.Appearance = Appearance11
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(304, 20)
        Me.lblTitle.TabIndex = 68
        Me.lblTitle.Text = "経営分析資料表紙出力様式設定"
        '
        'gpbKeieiHyoshi
        '
        Me.gpbKeieiHyoshi.Controls.Add(Me.txtKbHyoshiName)
        Me.gpbKeieiHyoshi.Controls.Add(Me.uclKbHyoshiIchiranOutput)
        Me.gpbKeieiHyoshi.Controls.Add(Me.uclKbHyoshiName)
        Me.gpbKeieiHyoshi.Controls.Add(Me.chkKbHyoshiOutputKbn)
        Me.gpbKeieiHyoshi.Controls.Add(Me.pnlKbHyoshiIchiranOutput)
        Me.gpbKeieiHyoshi.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance7.ForeColor = System.Drawing.Color.Blue
        Me.gpbKeieiHyoshi.HeaderAppearance = Appearance7
        Me.gpbKeieiHyoshi.Location = New System.Drawing.Point(24, 32)
        Me.gpbKeieiHyoshi.Name = "gpbKeieiHyoshi"
        Me.gpbKeieiHyoshi.Size = New System.Drawing.Size(296, 104)
        Me.gpbKeieiHyoshi.TabIndex = 0
        Me.gpbKeieiHyoshi.Text = "経営分析資料表紙"
        '
        'txtKbHyoshiName
        '
        Me.txtKbHyoshiName.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKbHyoshiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKbHyoshiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKbHyoshiName.Location = New System.Drawing.Point(104, 48)
        Me.txtKbHyoshiName.MaxLength = 20
        Me.txtKbHyoshiName.Name = "txtKbHyoshiName"
        Me.txtKbHyoshiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKbHyoshiName.Size = New System.Drawing.Size(168, 20)
        Me.txtKbHyoshiName.TabIndex = 1
        Me.txtKbHyoshiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclKbHyoshiIchiranOutput
        '
        Me.uclKbHyoshiIchiranOutput.Location = New System.Drawing.Point(16, 72)
        Me.uclKbHyoshiIchiranOutput.Name = "uclKbHyoshiIchiranOutput"
        Me.uclKbHyoshiIchiranOutput.Size = New System.Drawing.Size(80, 20)
        Me.uclKbHyoshiIchiranOutput.TabIndex = 2
        Me.uclKbHyoshiIchiranOutput.TabStop = False
        Me.uclKbHyoshiIchiranOutput.Text = "資料一覧"
        '
        'uclKbHyoshiName
        '
        Me.uclKbHyoshiName.Location = New System.Drawing.Point(16, 48)
        Me.uclKbHyoshiName.Name = "uclKbHyoshiName"
        Me.uclKbHyoshiName.Size = New System.Drawing.Size(80, 20)
        Me.uclKbHyoshiName.TabIndex = 1
        Me.uclKbHyoshiName.TabStop = False
        Me.uclKbHyoshiName.Text = "表紙名称"
        '
        'chkKbHyoshiOutputKbn
        '
        Me.chkKbHyoshiOutputKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkKbHyoshiOutputKbn.Location = New System.Drawing.Point(16, 24)
        Me.chkKbHyoshiOutputKbn.Name = "chkKbHyoshiOutputKbn"
        Me.chkKbHyoshiOutputKbn.Size = New System.Drawing.Size(176, 20)
        Me.chkKbHyoshiOutputKbn.TabIndex = 0
        Me.chkKbHyoshiOutputKbn.Text = "経営分析資料出力する"
        '
        'pnlKbHyoshiIchiranOutput
        '
        Me.pnlKbHyoshiIchiranOutput.Controls.Add(Me.optKbHyoshiIchiranOutput1)
        Me.pnlKbHyoshiIchiranOutput.Controls.Add(Me.optKbHyoshiIchiranOutput0)
        Me.pnlKbHyoshiIchiranOutput.Location = New System.Drawing.Point(104, 72)
        Me.pnlKbHyoshiIchiranOutput.Name = "pnlKbHyoshiIchiranOutput"
        Me.pnlKbHyoshiIchiranOutput.Size = New System.Drawing.Size(184, 20)
        Me.pnlKbHyoshiIchiranOutput.TabIndex = 2
        '
        'optKbHyoshiIchiranOutput1
        '
        Me.optKbHyoshiIchiranOutput1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKbHyoshiIchiranOutput1.Location = New System.Drawing.Point(88, 0)
        Me.optKbHyoshiIchiranOutput1.Name = "optKbHyoshiIchiranOutput1"
        Me.optKbHyoshiIchiranOutput1.Size = New System.Drawing.Size(96, 20)
        Me.optKbHyoshiIchiranOutput1.TabIndex = 1
        Me.optKbHyoshiIchiranOutput1.Text = "出力しない"
        '
        'optKbHyoshiIchiranOutput0
        '
        Me.optKbHyoshiIchiranOutput0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKbHyoshiIchiranOutput0.Location = New System.Drawing.Point(0, 0)
        Me.optKbHyoshiIchiranOutput0.Name = "optKbHyoshiIchiranOutput0"
        Me.optKbHyoshiIchiranOutput0.Size = New System.Drawing.Size(80, 20)
        Me.optKbHyoshiIchiranOutput0.TabIndex = 0
        Me.optKbHyoshiIchiranOutput0.Text = "出力する"
        '
        'uclFixGuide
        '
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 520)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 69
        Me.uclFixGuide.TabStop = False
        '
        'frmZaiFw2KeieiHyoshiYoshikiSettei
        '
        Me.Controls.Add(Me.gpbKeieiHyoshi)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmZaiFw2KeieiHyoshiYoshikiSettei"
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbKeieiHyoshi, 0)
        CType(Me.gpbKeieiHyoshi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKeieiHyoshi.ResumeLayout(False)
        CType(Me.txtKbHyoshiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKbHyoshiOutputKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKbHyoshiIchiranOutput.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
