<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiFwKansetsuhiWarningList
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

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

    Friend WithEvents JalnorexPanel1 As Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLabel1 As Framework.UI.JalnorexLabel
    Friend WithEvents shtWarningList As Framework.UI.JalnorexSheetEx
    Friend WithEvents btnYes As Framework.UI.JalnorexButtonForUserControl
    Friend WithEvents pictWarningIcon As Framework.UI.JalnorexPictureBox
    Friend WithEvents btnNo As Framework.UI.JalnorexButtonForUserControl
    Friend WithEvents dgdWarningList As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents llbHelp As Framework.UI.JalnorexLinkLabel

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiFwKansetsuhiWarningList))
        Dim SheetToolTipDataCollection1 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection
        Me.btnYes = New Framework.UI.JalnorexButtonForUserControl
        Me.btnNo = New Framework.UI.JalnorexButtonForUserControl
        Me.JalnorexPanel1 = New Framework.UI.JalnorexPanel
        Me.dgdWarningList = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtWarningList = New Framework.UI.JalnorexSheetEx
        Me.JalnorexLabel1 = New Framework.UI.JalnorexLabel
        Me.pictWarningIcon = New Framework.UI.JalnorexPictureBox
        Me.llbHelp = New Framework.UI.JalnorexLinkLabel
        Me.JalnorexPanel1.SuspendLayout()
        Me.dgdWarningList.SuspendLayout()
        CType(Me.shtWarningList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnYes
        '
        Me.btnYes.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnYes.ExecuteEnterClick = False
        Me.btnYes.Location = New System.Drawing.Point(8, 2)
        Me.btnYes.MoveShiftEnter = True
        Me.btnYes.Name = "btnYes"
        Me.btnYes.Size = New System.Drawing.Size(64, 24)
        Me.btnYes.TabIndex = 0
        Me.btnYes.Text = "はい"
        Me.btnYes.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnNo
        '
        Me.btnNo.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnNo.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnNo.ExecuteEnterClick = False
        Me.btnNo.Location = New System.Drawing.Point(76, 2)
        Me.btnNo.MoveShiftEnter = True
        Me.btnNo.Name = "btnNo"
        Me.btnNo.Size = New System.Drawing.Size(64, 24)
        Me.btnNo.TabIndex = 1
        Me.btnNo.Text = "いいえ"
        Me.btnNo.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.JalnorexPanel1.Controls.Add(Me.btnYes)
        Me.JalnorexPanel1.Controls.Add(Me.btnNo)
        Me.JalnorexPanel1.Location = New System.Drawing.Point(390, 228)
        Me.JalnorexPanel1.Name = "JalnorexPanel1"
        Me.JalnorexPanel1.Size = New System.Drawing.Size(146, 30)
        Me.JalnorexPanel1.TabIndex = 0
        Me.JalnorexPanel1.TabStop = True
        '
        'dgdWarningList
        '
        Me.dgdWarningList.AllowTabsResize = False
        Me.dgdWarningList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdWarningList.Controls.Add(Me.shtWarningList)
        Me.dgdWarningList.Location = New System.Drawing.Point(8, 48)
        Me.dgdWarningList.Name = "dgdWarningList"
        Me.dgdWarningList.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdWarningList.ShowTabs = False
        Me.dgdWarningList.Size = New System.Drawing.Size(528, 179)
        Me.dgdWarningList.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdWarningList.TabIndex = 3
        '
        'shtWarningList
        '
        Me.shtWarningList.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtWarningList.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.shtWarningList.Data = CType(resources.GetObject("shtWarningList.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtWarningList.HoldBackColor = System.Drawing.Color.Empty
        Me.shtWarningList.HoldForeColor = System.Drawing.Color.Empty
        Me.shtWarningList.Location = New System.Drawing.Point(2, 2)
        Me.shtWarningList.Name = "shtWarningList"
        Me.shtWarningList.Size = New System.Drawing.Size(507, 175)
        Me.shtWarningList.TabIndex = 0
        Me.shtWarningList.TabStop = False
        Me.shtWarningList.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'JalnorexLabel1
        '
        Me.JalnorexLabel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel1.Location = New System.Drawing.Point(48, 8)
        Me.JalnorexLabel1.Name = "JalnorexLabel1"
        Me.JalnorexLabel1.Size = New System.Drawing.Size(488, 40)
        Me.JalnorexLabel1.TabIndex = 4
        Me.JalnorexLabel1.Text = "以下の理由により出力結果が正しく出力されない可能性があります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "出力を継続しますか？"
        '
        'pictWarningIcon
        '
        Me.pictWarningIcon.BorderShadowColor = System.Drawing.Color.Empty
        Me.pictWarningIcon.Image = CType(resources.GetObject("pictWarningIcon.Image"), Object)
        Me.pictWarningIcon.Location = New System.Drawing.Point(8, 8)
        Me.pictWarningIcon.Name = "pictWarningIcon"
        Me.pictWarningIcon.Size = New System.Drawing.Size(32, 32)
        Me.pictWarningIcon.TabIndex = 6
        '
        'llbHelp
        '
        Me.llbHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.llbHelp.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.llbHelp.Location = New System.Drawing.Point(16, 240)
        Me.llbHelp.Name = "llbHelp"
        Me.llbHelp.Size = New System.Drawing.Size(48, 16)
        Me.llbHelp.TabIndex = 1
        Me.llbHelp.TabStop = True
        Me.llbHelp.Text = "ヘルプ"
        '
        'frmZaiFwKansetsuhiWarningList
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton = Me.btnNo
        Me.ClientSize = New System.Drawing.Size(540, 264)
        Me.Controls.Add(Me.llbHelp)
        Me.Controls.Add(Me.pictWarningIcon)
        Me.Controls.Add(Me.JalnorexLabel1)
        Me.Controls.Add(Me.dgdWarningList)
        Me.Controls.Add(Me.JalnorexPanel1)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(554, 1024)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(554, 183)
        Me.Name = "frmZaiFwKansetsuhiWarningList"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "確認"
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.dgdWarningList.ResumeLayout(False)
        CType(Me.shtWarningList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
