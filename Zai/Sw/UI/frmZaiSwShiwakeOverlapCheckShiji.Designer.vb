<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiSwShiwakeOverlapCheckShiji
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblText = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor()
        Me.lblMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclMonthLable = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.btnCancel = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.btnOK = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.pnlItem = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.chkKashiKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.chkKariKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.chkKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.chkDenpyoDate = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.uclItem = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlKiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optKiKbnYokuki = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKiKbnToki = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclKiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlMonth.SuspendLayout()
        Me.pnlItem.SuspendLayout()
        CType(Me.chkKashiKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkKariKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDenpyoDate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKiKbn.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblText
        '
        Me.lblText.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblText.Location = New System.Drawing.Point(16, 16)
        Me.lblText.Name = "lblText"
        Me.lblText.Size = New System.Drawing.Size(351, 18)
        Me.lblText.TabIndex = 7
        Me.lblText.Text = "重複チェックする期間とチェック方法を指定してください。"
        '
        'pnlMonth
        '
        Me.pnlMonth.Controls.Add(Me.uclMonth)
        Me.pnlMonth.Controls.Add(Me.lblMonth)
        Me.pnlMonth.Controls.Add(Me.uclMonthLable)
        Me.pnlMonth.Location = New System.Drawing.Point(44, 82)
        Me.pnlMonth.Name = "pnlMonth"
        Me.pnlMonth.Size = New System.Drawing.Size(547, 28)
        Me.pnlMonth.TabIndex = 1
        '
        'uclMonth
        '
        Me.uclMonth.GuideData = Nothing
        Me.uclMonth.Location = New System.Drawing.Point(132, 4)
        Me.uclMonth.Modified = False
        Me.uclMonth.Name = "uclMonth"
        Me.uclMonth.ShiwakeStartCheck = True
        Me.uclMonth.Size = New System.Drawing.Size(24, 20)
        Me.uclMonth.TabIndex = 0
        Me.uclMonth.Value = Nothing
        '
        'lblMonth
        '
        Me.lblMonth.Location = New System.Drawing.Point(162, 6)
        Me.lblMonth.Name = "lblMonth"
        Me.lblMonth.Size = New System.Drawing.Size(24, 16)
        Me.lblMonth.TabIndex = 2
        Me.lblMonth.Text = "月"
        '
        'uclMonthLable
        '
        Me.uclMonthLable.Location = New System.Drawing.Point(4, 3)
        Me.uclMonthLable.Name = "uclMonthLable"
        Me.uclMonthLable.Size = New System.Drawing.Size(125, 24)
        Me.uclMonthLable.TabIndex = 0
        Me.uclMonthLable.TabStop = False
        Me.uclMonthLable.Text = "チェック月"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ExecuteEnterClick = False
        Me.btnCancel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(503, 159)
        Me.btnCancel.MoveShiftEnter = True
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 32)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "ｷｬﾝｾﾙ"
        Me.btnCancel.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnOK.ExecuteEnterClick = False
        Me.btnOK.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOK.Location = New System.Drawing.Point(399, 159)
        Me.btnOK.MoveShiftEnter = True
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 32)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = "ＯＫ"
        Me.btnOK.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'pnlItem
        '
        Me.pnlItem.Controls.Add(Me.chkKashiKamoku)
        Me.pnlItem.Controls.Add(Me.chkKariKamoku)
        Me.pnlItem.Controls.Add(Me.chkKingaku)
        Me.pnlItem.Controls.Add(Me.chkDenpyoDate)
        Me.pnlItem.Controls.Add(Me.uclItem)
        Me.pnlItem.Location = New System.Drawing.Point(44, 120)
        Me.pnlItem.Name = "pnlItem"
        Me.pnlItem.Size = New System.Drawing.Size(547, 28)
        Me.pnlItem.TabIndex = 2
        '
        'chkKashiKamoku
        '
        Me.chkKashiKamoku.Location = New System.Drawing.Point(412, 5)
        Me.chkKashiKamoku.Name = "chkKashiKamoku"
        Me.chkKashiKamoku.Size = New System.Drawing.Size(88, 20)
        Me.chkKashiKamoku.TabIndex = 3
        Me.chkKashiKamoku.Text = "貸方科目"
        '
        'chkKariKamoku
        '
        Me.chkKariKamoku.Location = New System.Drawing.Point(308, 5)
        Me.chkKariKamoku.Name = "chkKariKamoku"
        Me.chkKariKamoku.Size = New System.Drawing.Size(88, 20)
        Me.chkKariKamoku.TabIndex = 2
        Me.chkKariKamoku.Text = "借方科目"
        '
        'chkKingaku
        '
        Me.chkKingaku.Checked = True
        Me.chkKingaku.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkKingaku.Enabled = False
        Me.chkKingaku.Location = New System.Drawing.Point(235, 5)
        Me.chkKingaku.Name = "chkKingaku"
        Me.chkKingaku.Size = New System.Drawing.Size(68, 20)
        Me.chkKingaku.TabIndex = 1
        Me.chkKingaku.Text = "金額"
        '
        'chkDenpyoDate
        '
        Me.chkDenpyoDate.Checked = True
        Me.chkDenpyoDate.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDenpyoDate.Location = New System.Drawing.Point(132, 5)
        Me.chkDenpyoDate.Name = "chkDenpyoDate"
        Me.chkDenpyoDate.Size = New System.Drawing.Size(88, 20)
        Me.chkDenpyoDate.TabIndex = 0
        Me.chkDenpyoDate.Text = "伝票日付"
        '
        'uclItem
        '
        Me.uclItem.Location = New System.Drawing.Point(4, 3)
        Me.uclItem.Name = "uclItem"
        Me.uclItem.Size = New System.Drawing.Size(125, 24)
        Me.uclItem.TabIndex = 7
        Me.uclItem.TabStop = False
        Me.uclItem.Text = "チェック項目"
        '
        'pnlKiKbn
        '
        Me.pnlKiKbn.Controls.Add(Me.optKiKbnYokuki)
        Me.pnlKiKbn.Controls.Add(Me.optKiKbnToki)
        Me.pnlKiKbn.Controls.Add(Me.uclKiKbn)
        Me.pnlKiKbn.Location = New System.Drawing.Point(44, 44)
        Me.pnlKiKbn.Name = "pnlKiKbn"
        Me.pnlKiKbn.Size = New System.Drawing.Size(547, 28)
        Me.pnlKiKbn.TabIndex = 0
        '
        'optKiKbnYokuki
        '
        Me.optKiKbnYokuki.AutoSize = True
        Me.optKiKbnYokuki.Location = New System.Drawing.Point(220, 5)
        Me.optKiKbnYokuki.Name = "optKiKbnYokuki"
        Me.optKiKbnYokuki.Size = New System.Drawing.Size(57, 19)
        Me.optKiKbnYokuki.TabIndex = 1
        Me.optKiKbnYokuki.Text = "翌期"
        Me.optKiKbnYokuki.UseVisualStyleBackColor = True
        '
        'optKiKbnToki
        '
        Me.optKiKbnToki.AutoSize = True
        Me.optKiKbnToki.Checked = True
        Me.optKiKbnToki.Location = New System.Drawing.Point(132, 5)
        Me.optKiKbnToki.Name = "optKiKbnToki"
        Me.optKiKbnToki.Size = New System.Drawing.Size(57, 19)
        Me.optKiKbnToki.TabIndex = 0
        Me.optKiKbnToki.TabStop = True
        Me.optKiKbnToki.Text = "当期"
        Me.optKiKbnToki.UseVisualStyleBackColor = True
        '
        'uclKiKbn
        '
        Me.uclKiKbn.Location = New System.Drawing.Point(4, 3)
        Me.uclKiKbn.Name = "uclKiKbn"
        Me.uclKiKbn.Size = New System.Drawing.Size(125, 24)
        Me.uclKiKbn.TabIndex = 0
        Me.uclKiKbn.TabStop = False
        Me.uclKiKbn.Text = "期区分"
        '
        'frmZaiSwShiwakeOverlapCheckShiji
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(606, 206)
        Me.Controls.Add(Me.pnlKiKbn)
        Me.Controls.Add(Me.lblText)
        Me.Controls.Add(Me.pnlItem)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.pnlMonth)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmZaiSwShiwakeOverlapCheckShiji"
        Me.Text = "仕訳伝票重複チェック指示"
        Me.pnlMonth.ResumeLayout(False)
        Me.pnlItem.ResumeLayout(False)
        CType(Me.chkKashiKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKariKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDenpyoDate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKiKbn.ResumeLayout(False)
        Me.pnlKiKbn.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblText As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents btnCancel As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents btnOK As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents pnlMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents uclMonth As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents lblMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclMonthLable As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents uclItem As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlItem As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents pnlKiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optKiKbnYokuki As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKiKbnToki As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKiKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents chkDenpyoDate As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkKashiKamoku As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkKariKamoku As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
End Class
