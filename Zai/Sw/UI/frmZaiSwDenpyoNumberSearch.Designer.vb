Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway

Partial Class frmZaiSwDenpyoNumberSearch
    Inherits Framework.UI.FormBase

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

    Friend WithEvents btnOK As Framework.UI.JalnorexButton
    Friend WithEvents btnCancel As Framework.UI.JalnorexButton
    Friend WithEvents txtDenpyoNumber As Framework.UI.JalnorexNumericEditor
    Friend WithEvents uclDenpyoNumber As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclShiteiTsuki As Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents uclTsuki As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblShiteiTsuki As Framework.UI.JalnorexLabel

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.btnOK = New Framework.UI.JalnorexButton()
        Me.btnCancel = New Framework.UI.JalnorexButton()
        Me.txtDenpyoNumber = New Framework.UI.JalnorexNumericEditor()
        Me.uclDenpyoNumber = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclShiteiTsuki = New Zai.Fw.UI.ZaiFwTsukiAppointTextEditor()
        Me.uclTsuki = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblShiteiTsuki = New Framework.UI.JalnorexLabel()
        CType(Me.txtDenpyoNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnOK.ExecuteEnterClick = False
        Me.btnOK.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.btnOK.Location = New System.Drawing.Point(96, 95)
        Me.btnOK.MoveShiftEnter = True
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 32)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "ＯＫ"
        Me.btnOK.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ExecuteEnterClick = False
        Me.btnCancel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.btnCancel.Location = New System.Drawing.Point(192, 94)
        Me.btnCancel.MoveShiftEnter = True
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 32)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'txtDenpyoNumber
        '
        Me.txtDenpyoNumber.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDenpyoNumber.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtDenpyoNumber.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("######", "", "", "-", "", "", "")
        Me.txtDenpyoNumber.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtDenpyoNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDenpyoNumber.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("######", "", "", "-", "", "", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtDenpyoNumber.Location = New System.Drawing.Point(168, 56)
        Me.txtDenpyoNumber.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtDenpyoNumber.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDenpyoNumber.Name = "txtDenpyoNumber"
        Me.txtDenpyoNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtDenpyoNumber.Size = New System.Drawing.Size(56, 20)
        Me.txtDenpyoNumber.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtDenpyoNumber.TabIndex = 0
        Me.txtDenpyoNumber.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtDenpyoNumber.Value = Nothing
        '
        'uclDenpyoNumber
        '
        Me.uclDenpyoNumber.Location = New System.Drawing.Point(64, 56)
        Me.uclDenpyoNumber.Name = "uclDenpyoNumber"
        Me.uclDenpyoNumber.Size = New System.Drawing.Size(96, 20)
        Me.uclDenpyoNumber.TabIndex = 5
        Me.uclDenpyoNumber.TabStop = False
        Me.uclDenpyoNumber.Text = "伝票番号"
        '
        'uclShiteiTsuki
        '
        Me.uclShiteiTsuki.GuideData = Nothing
        Me.uclShiteiTsuki.Location = New System.Drawing.Point(168, 24)
        Me.uclShiteiTsuki.Modified = False
        Me.uclShiteiTsuki.Name = "uclShiteiTsuki"
        Me.uclShiteiTsuki.ShiwakeStartCheck = True
        Me.uclShiteiTsuki.Size = New System.Drawing.Size(24, 20)
        Me.uclShiteiTsuki.TabIndex = 3
        Me.uclShiteiTsuki.Value = Nothing
        '
        'uclTsuki
        '
        Me.uclTsuki.Location = New System.Drawing.Point(64, 24)
        Me.uclTsuki.Name = "uclTsuki"
        Me.uclTsuki.Size = New System.Drawing.Size(96, 20)
        Me.uclTsuki.TabIndex = 7
        Me.uclTsuki.TabStop = False
        Me.uclTsuki.Text = "指定月"
        '
        'lblShiteiTsuki
        '
        Appearance94.TextVAlignAsString = "Middle"
        Me.lblShiteiTsuki.Appearance = Appearance94
        Me.lblShiteiTsuki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiteiTsuki.Location = New System.Drawing.Point(192, 24)
        Me.lblShiteiTsuki.Name = "lblShiteiTsuki"
        Me.lblShiteiTsuki.Size = New System.Drawing.Size(24, 20)
        Me.lblShiteiTsuki.TabIndex = 8
        Me.lblShiteiTsuki.Text = "月"
        '
        'frmZaiSwDenpyoNumberSearch
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(290, 136)
        Me.Controls.Add(Me.lblShiteiTsuki)
        Me.Controls.Add(Me.uclTsuki)
        Me.Controls.Add(Me.uclShiteiTsuki)
        Me.Controls.Add(Me.uclDenpyoNumber)
        Me.Controls.Add(Me.txtDenpyoNumber)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmZaiSwDenpyoNumberSearch"
        Me.Text = "伝票番号検索"
        CType(Me.txtDenpyoNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
