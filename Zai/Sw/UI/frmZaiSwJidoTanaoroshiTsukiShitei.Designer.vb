<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiSwJidoTanaoroshiTsukiShitei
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblTsukiShiteiInfo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.uclShoriTsuki = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.lblFromShoriTsuki = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblToShoriTsuki = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.btnOK = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton
        Me.btnCancel = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton
        Me.uclFromShoriTsuki = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
        Me.uclToShoriTsuki = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
        Me.lblFromTo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.uclSaishuShoriTsuki = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.lblSaishuShoriTsukiLabel = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblSaishuShoriTsuki = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.SuspendLayout()
        '
        'lblTsukiShiteiInfo
        '
        Me.lblTsukiShiteiInfo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsukiShiteiInfo.Location = New System.Drawing.Point(12, 21)
        Me.lblTsukiShiteiInfo.Name = "lblTsukiShiteiInfo"
        Me.lblTsukiShiteiInfo.Size = New System.Drawing.Size(292, 20)
        Me.lblTsukiShiteiInfo.TabIndex = 0
        Me.lblTsukiShiteiInfo.Text = "自動棚卸計算をおこなう月を指定してください。"
        '
        'uclShoriTsuki
        '
        Me.uclShoriTsuki.Location = New System.Drawing.Point(36, 58)
        Me.uclShoriTsuki.Name = "uclShoriTsuki"
        Me.uclShoriTsuki.Size = New System.Drawing.Size(92, 20)
        Me.uclShoriTsuki.TabIndex = 1
        Me.uclShoriTsuki.TabStop = False
        Me.uclShoriTsuki.Text = "処理月"
        '
        'lblFromShoriTsuki
        '
        Me.lblFromShoriTsuki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFromShoriTsuki.Location = New System.Drawing.Point(164, 58)
        Me.lblFromShoriTsuki.Name = "lblFromShoriTsuki"
        Me.lblFromShoriTsuki.Size = New System.Drawing.Size(20, 20)
        Me.lblFromShoriTsuki.TabIndex = 4
        Me.lblFromShoriTsuki.Text = "月"
        '
        'lblToShoriTsuki
        '
        Me.lblToShoriTsuki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToShoriTsuki.Location = New System.Drawing.Point(236, 58)
        Me.lblToShoriTsuki.Name = "lblToShoriTsuki"
        Me.lblToShoriTsuki.Size = New System.Drawing.Size(20, 20)
        Me.lblToShoriTsuki.TabIndex = 4
        Me.lblToShoriTsuki.Text = "月"
        '
        'btnOK
        '
        Me.btnOK.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnOK.ExecuteEnterClick = False
        Me.btnOK.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOK.Location = New System.Drawing.Point(260, 128)
        Me.btnOK.MoveShiftEnter = True
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 32)
        Me.btnOK.TabIndex = 5
        Me.btnOK.Text = "OK"
        Me.btnOK.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnCancel
        '
        Me.btnCancel.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnCancel.ExecuteEnterClick = False
        Me.btnCancel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(344, 128)
        Me.btnCancel.MoveShiftEnter = True
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 32)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "ｷｬﾝｾﾙ"
        Me.btnCancel.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'uclFromShoriTsuki
        '
        Me.uclFromShoriTsuki.GuideData = Nothing
        Me.uclFromShoriTsuki.Location = New System.Drawing.Point(136, 56)
        Me.uclFromShoriTsuki.Modified = False
        Me.uclFromShoriTsuki.Name = "uclFromShoriTsuki"
        Me.uclFromShoriTsuki.ShiwakeStartCheck = True
        Me.uclFromShoriTsuki.Size = New System.Drawing.Size(24, 20)
        Me.uclFromShoriTsuki.TabIndex = 4
        Me.uclFromShoriTsuki.Value = Nothing
        '
        'uclToShoriTsuki
        '
        Me.uclToShoriTsuki.GuideData = Nothing
        Me.uclToShoriTsuki.Location = New System.Drawing.Point(208, 56)
        Me.uclToShoriTsuki.Modified = False
        Me.uclToShoriTsuki.Name = "uclToShoriTsuki"
        Me.uclToShoriTsuki.ShiwakeStartCheck = True
        Me.uclToShoriTsuki.Size = New System.Drawing.Size(24, 20)
        Me.uclToShoriTsuki.TabIndex = 5
        Me.uclToShoriTsuki.Value = Nothing
        '
        'lblFromTo
        '
        Me.lblFromTo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblFromTo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFromTo.Location = New System.Drawing.Point(180, 58)
        Me.lblFromTo.Name = "lblFromTo"
        Me.lblFromTo.Size = New System.Drawing.Size(24, 20)
        Me.lblFromTo.TabIndex = 4
        Me.lblFromTo.Text = "～"
        '
        'uclSaishuShoriTsuki
        '
        Me.uclSaishuShoriTsuki.Location = New System.Drawing.Point(36, 100)
        Me.uclSaishuShoriTsuki.Name = "uclSaishuShoriTsuki"
        Me.uclSaishuShoriTsuki.Size = New System.Drawing.Size(92, 20)
        Me.uclSaishuShoriTsuki.TabIndex = 6
        Me.uclSaishuShoriTsuki.TabStop = False
        Me.uclSaishuShoriTsuki.Text = "最終処理月"
        '
        'lblSaishuShoriTsukiLabel
        '
        Me.lblSaishuShoriTsukiLabel.Location = New System.Drawing.Point(164, 100)
        Me.lblSaishuShoriTsukiLabel.Name = "lblSaishuShoriTsukiLabel"
        Me.lblSaishuShoriTsukiLabel.Size = New System.Drawing.Size(24, 20)
        Me.lblSaishuShoriTsukiLabel.TabIndex = 8
        Me.lblSaishuShoriTsukiLabel.Text = "月"
        '
        'lblSaishuShoriTsuki
        '
        Me.lblSaishuShoriTsuki.Location = New System.Drawing.Point(136, 100)
        Me.lblSaishuShoriTsuki.Name = "lblSaishuShoriTsuki"
        Me.lblSaishuShoriTsuki.Size = New System.Drawing.Size(24, 20)
        Me.lblSaishuShoriTsuki.TabIndex = 11
        Me.lblSaishuShoriTsuki.Text = "12"
        '
        'frmZaiSwJidoTanaoroshiTsukiShitei
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(432, 170)
        Me.Controls.Add(Me.lblSaishuShoriTsuki)
        Me.Controls.Add(Me.lblSaishuShoriTsukiLabel)
        Me.Controls.Add(Me.uclSaishuShoriTsuki)
        Me.Controls.Add(Me.uclToShoriTsuki)
        Me.Controls.Add(Me.uclFromShoriTsuki)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblFromShoriTsuki)
        Me.Controls.Add(Me.lblTsukiShiteiInfo)
        Me.Controls.Add(Me.uclShoriTsuki)
        Me.Controls.Add(Me.lblFromTo)
        Me.Controls.Add(Me.lblToShoriTsuki)
        Me.Controls.Add(Me.btnCancel)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IsModalDialog = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmZaiSwJidoTanaoroshiTsukiShitei"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "自動棚卸計算の月指定"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnOK As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents lblTsukiShiteiInfo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclShoriTsuki As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents btnCancel As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents lblFromTo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFromShoriTsuki As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblToShoriTsuki As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclFromShoriTsuki As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents uclToShoriTsuki As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents uclSaishuShoriTsuki As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblSaishuShoriTsukiLabel As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblSaishuShoriTsuki As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
End Class
