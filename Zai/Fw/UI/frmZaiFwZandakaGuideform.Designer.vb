Imports Jalnorex.Ixvorio.Framework.Library
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiFwZandakaGuideform
    Inherits System.Windows.Forms.Form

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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pnlZandaka = New System.Windows.Forms.Panel
        Me.ZandakaRow17 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZandakaPopup
        Me.ZandakaRow16 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZandakaPopup
        Me.ZandakaRow15 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZandakaPopup
        Me.ZandakaRow14 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZandakaPopup
        Me.ZandakaRow13 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZandakaPopup
        Me.ZandakaRow12 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZandakaPopup
        Me.ZandakaRow11 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZandakaPopup
        Me.ZandakaRow10 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZandakaPopup
        Me.ZandakaRow9 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZandakaPopup
        Me.ZandakaRow8 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZandakaPopup
        Me.ZandakaRow7 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZandakaPopup
        Me.ZandakaRow6 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZandakaPopup
        Me.ZandakaRow5 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZandakaPopup
        Me.ZandakaRow4 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZandakaPopup
        Me.ZandakaRow3 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZandakaPopup
        Me.ZandakaRow2 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZandakaPopup
        Me.ZandakaRow1 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZandakaPopup
        Me.ZandakaRow0 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZandakaPopup
        Me.pnlZandaka.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlZandaka
        '
        Me.pnlZandaka.Controls.Add(Me.ZandakaRow17)
        Me.pnlZandaka.Controls.Add(Me.ZandakaRow16)
        Me.pnlZandaka.Controls.Add(Me.ZandakaRow15)
        Me.pnlZandaka.Controls.Add(Me.ZandakaRow14)
        Me.pnlZandaka.Controls.Add(Me.ZandakaRow13)
        Me.pnlZandaka.Controls.Add(Me.ZandakaRow12)
        Me.pnlZandaka.Controls.Add(Me.ZandakaRow11)
        Me.pnlZandaka.Controls.Add(Me.ZandakaRow10)
        Me.pnlZandaka.Controls.Add(Me.ZandakaRow9)
        Me.pnlZandaka.Controls.Add(Me.ZandakaRow8)
        Me.pnlZandaka.Controls.Add(Me.ZandakaRow7)
        Me.pnlZandaka.Controls.Add(Me.ZandakaRow6)
        Me.pnlZandaka.Controls.Add(Me.ZandakaRow5)
        Me.pnlZandaka.Controls.Add(Me.ZandakaRow4)
        Me.pnlZandaka.Controls.Add(Me.ZandakaRow3)
        Me.pnlZandaka.Controls.Add(Me.ZandakaRow2)
        Me.pnlZandaka.Controls.Add(Me.ZandakaRow1)
        Me.pnlZandaka.Controls.Add(Me.ZandakaRow0)
        Me.pnlZandaka.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlZandaka.Location = New System.Drawing.Point(0, 0)
        Me.pnlZandaka.Name = "pnlZandaka"
        Me.pnlZandaka.Size = New System.Drawing.Size(329, 435)
        Me.pnlZandaka.TabIndex = 3
        '
        'ZandakaRow17
        '
        Me.ZandakaRow17.BackColor = System.Drawing.Color.White
        Me.ZandakaRow17.code = Nothing
        Me.ZandakaRow17.Dock = System.Windows.Forms.DockStyle.Top
        Me.ZandakaRow17.FormForeColor = System.Drawing.Color.Black
        Me.ZandakaRow17.kamokuName = Nothing
        Me.ZandakaRow17.kingaku = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ZandakaRow17.Location = New System.Drawing.Point(0, 408)
        Me.ZandakaRow17.Margin = New System.Windows.Forms.Padding(0)
        Me.ZandakaRow17.Name = "ZandakaRow17"
        Me.ZandakaRow17.Size = New System.Drawing.Size(329, 24)
        Me.ZandakaRow17.TabIndex = 17
        Me.ZandakaRow17.TabStop = False
        '
        'ZandakaRow16
        '
        Me.ZandakaRow16.BackColor = System.Drawing.Color.White
        Me.ZandakaRow16.code = Nothing
        Me.ZandakaRow16.Dock = System.Windows.Forms.DockStyle.Top
        Me.ZandakaRow16.FormForeColor = System.Drawing.Color.Black
        Me.ZandakaRow16.kamokuName = Nothing
        Me.ZandakaRow16.kingaku = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ZandakaRow16.Location = New System.Drawing.Point(0, 384)
        Me.ZandakaRow16.Margin = New System.Windows.Forms.Padding(0)
        Me.ZandakaRow16.Name = "ZandakaRow16"
        Me.ZandakaRow16.Size = New System.Drawing.Size(329, 24)
        Me.ZandakaRow16.TabIndex = 16
        Me.ZandakaRow16.TabStop = False
        '
        'ZandakaRow15
        '
        Me.ZandakaRow15.BackColor = System.Drawing.Color.White
        Me.ZandakaRow15.code = Nothing
        Me.ZandakaRow15.Dock = System.Windows.Forms.DockStyle.Top
        Me.ZandakaRow15.FormForeColor = System.Drawing.Color.Black
        Me.ZandakaRow15.kamokuName = Nothing
        Me.ZandakaRow15.kingaku = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ZandakaRow15.Location = New System.Drawing.Point(0, 360)
        Me.ZandakaRow15.Margin = New System.Windows.Forms.Padding(0)
        Me.ZandakaRow15.Name = "ZandakaRow15"
        Me.ZandakaRow15.Size = New System.Drawing.Size(329, 24)
        Me.ZandakaRow15.TabIndex = 15
        Me.ZandakaRow15.TabStop = False
        '
        'ZandakaRow14
        '
        Me.ZandakaRow14.BackColor = System.Drawing.Color.White
        Me.ZandakaRow14.code = Nothing
        Me.ZandakaRow14.Dock = System.Windows.Forms.DockStyle.Top
        Me.ZandakaRow14.FormForeColor = System.Drawing.Color.Black
        Me.ZandakaRow14.kamokuName = Nothing
        Me.ZandakaRow14.kingaku = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ZandakaRow14.Location = New System.Drawing.Point(0, 336)
        Me.ZandakaRow14.Margin = New System.Windows.Forms.Padding(0)
        Me.ZandakaRow14.Name = "ZandakaRow14"
        Me.ZandakaRow14.Size = New System.Drawing.Size(329, 24)
        Me.ZandakaRow14.TabIndex = 14
        Me.ZandakaRow14.TabStop = False
        '
        'ZandakaRow13
        '
        Me.ZandakaRow13.BackColor = System.Drawing.Color.White
        Me.ZandakaRow13.code = Nothing
        Me.ZandakaRow13.Dock = System.Windows.Forms.DockStyle.Top
        Me.ZandakaRow13.FormForeColor = System.Drawing.Color.Black
        Me.ZandakaRow13.kamokuName = Nothing
        Me.ZandakaRow13.kingaku = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ZandakaRow13.Location = New System.Drawing.Point(0, 312)
        Me.ZandakaRow13.Margin = New System.Windows.Forms.Padding(0)
        Me.ZandakaRow13.Name = "ZandakaRow13"
        Me.ZandakaRow13.Size = New System.Drawing.Size(329, 24)
        Me.ZandakaRow13.TabIndex = 13
        Me.ZandakaRow13.TabStop = False
        '
        'ZandakaRow12
        '
        Me.ZandakaRow12.BackColor = System.Drawing.Color.White
        Me.ZandakaRow12.code = Nothing
        Me.ZandakaRow12.Dock = System.Windows.Forms.DockStyle.Top
        Me.ZandakaRow12.FormForeColor = System.Drawing.Color.Black
        Me.ZandakaRow12.kamokuName = Nothing
        Me.ZandakaRow12.kingaku = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ZandakaRow12.Location = New System.Drawing.Point(0, 288)
        Me.ZandakaRow12.Margin = New System.Windows.Forms.Padding(0)
        Me.ZandakaRow12.Name = "ZandakaRow12"
        Me.ZandakaRow12.Size = New System.Drawing.Size(329, 24)
        Me.ZandakaRow12.TabIndex = 12
        Me.ZandakaRow12.TabStop = False
        '
        'ZandakaRow11
        '
        Me.ZandakaRow11.BackColor = System.Drawing.Color.White
        Me.ZandakaRow11.code = Nothing
        Me.ZandakaRow11.Dock = System.Windows.Forms.DockStyle.Top
        Me.ZandakaRow11.FormForeColor = System.Drawing.Color.Black
        Me.ZandakaRow11.kamokuName = Nothing
        Me.ZandakaRow11.kingaku = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ZandakaRow11.Location = New System.Drawing.Point(0, 264)
        Me.ZandakaRow11.Margin = New System.Windows.Forms.Padding(0)
        Me.ZandakaRow11.Name = "ZandakaRow11"
        Me.ZandakaRow11.Size = New System.Drawing.Size(329, 24)
        Me.ZandakaRow11.TabIndex = 11
        Me.ZandakaRow11.TabStop = False
        '
        'ZandakaRow10
        '
        Me.ZandakaRow10.BackColor = System.Drawing.Color.White
        Me.ZandakaRow10.code = Nothing
        Me.ZandakaRow10.Dock = System.Windows.Forms.DockStyle.Top
        Me.ZandakaRow10.FormForeColor = System.Drawing.Color.Black
        Me.ZandakaRow10.kamokuName = Nothing
        Me.ZandakaRow10.kingaku = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ZandakaRow10.Location = New System.Drawing.Point(0, 240)
        Me.ZandakaRow10.Margin = New System.Windows.Forms.Padding(0)
        Me.ZandakaRow10.Name = "ZandakaRow10"
        Me.ZandakaRow10.Size = New System.Drawing.Size(329, 24)
        Me.ZandakaRow10.TabIndex = 10
        Me.ZandakaRow10.TabStop = False
        '
        'ZandakaRow9
        '
        Me.ZandakaRow9.BackColor = System.Drawing.Color.White
        Me.ZandakaRow9.code = Nothing
        Me.ZandakaRow9.Dock = System.Windows.Forms.DockStyle.Top
        Me.ZandakaRow9.FormForeColor = System.Drawing.Color.Black
        Me.ZandakaRow9.kamokuName = Nothing
        Me.ZandakaRow9.kingaku = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ZandakaRow9.Location = New System.Drawing.Point(0, 216)
        Me.ZandakaRow9.Margin = New System.Windows.Forms.Padding(0)
        Me.ZandakaRow9.Name = "ZandakaRow9"
        Me.ZandakaRow9.Size = New System.Drawing.Size(329, 24)
        Me.ZandakaRow9.TabIndex = 9
        Me.ZandakaRow9.TabStop = False
        '
        'ZandakaRow8
        '
        Me.ZandakaRow8.BackColor = System.Drawing.Color.White
        Me.ZandakaRow8.code = Nothing
        Me.ZandakaRow8.Dock = System.Windows.Forms.DockStyle.Top
        Me.ZandakaRow8.FormForeColor = System.Drawing.Color.Black
        Me.ZandakaRow8.kamokuName = Nothing
        Me.ZandakaRow8.kingaku = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ZandakaRow8.Location = New System.Drawing.Point(0, 192)
        Me.ZandakaRow8.Margin = New System.Windows.Forms.Padding(0)
        Me.ZandakaRow8.Name = "ZandakaRow8"
        Me.ZandakaRow8.Size = New System.Drawing.Size(329, 24)
        Me.ZandakaRow8.TabIndex = 8
        Me.ZandakaRow8.TabStop = False
        '
        'ZandakaRow7
        '
        Me.ZandakaRow7.BackColor = System.Drawing.Color.White
        Me.ZandakaRow7.code = Nothing
        Me.ZandakaRow7.Dock = System.Windows.Forms.DockStyle.Top
        Me.ZandakaRow7.FormForeColor = System.Drawing.Color.Black
        Me.ZandakaRow7.kamokuName = Nothing
        Me.ZandakaRow7.kingaku = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ZandakaRow7.Location = New System.Drawing.Point(0, 168)
        Me.ZandakaRow7.Margin = New System.Windows.Forms.Padding(0)
        Me.ZandakaRow7.Name = "ZandakaRow7"
        Me.ZandakaRow7.Size = New System.Drawing.Size(329, 24)
        Me.ZandakaRow7.TabIndex = 7
        Me.ZandakaRow7.TabStop = False
        '
        'ZandakaRow6
        '
        Me.ZandakaRow6.BackColor = System.Drawing.Color.White
        Me.ZandakaRow6.code = Nothing
        Me.ZandakaRow6.Dock = System.Windows.Forms.DockStyle.Top
        Me.ZandakaRow6.FormForeColor = System.Drawing.Color.Black
        Me.ZandakaRow6.kamokuName = Nothing
        Me.ZandakaRow6.kingaku = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ZandakaRow6.Location = New System.Drawing.Point(0, 144)
        Me.ZandakaRow6.Margin = New System.Windows.Forms.Padding(0)
        Me.ZandakaRow6.Name = "ZandakaRow6"
        Me.ZandakaRow6.Size = New System.Drawing.Size(329, 24)
        Me.ZandakaRow6.TabIndex = 6
        Me.ZandakaRow6.TabStop = False
        '
        'ZandakaRow5
        '
        Me.ZandakaRow5.BackColor = System.Drawing.Color.White
        Me.ZandakaRow5.code = Nothing
        Me.ZandakaRow5.Dock = System.Windows.Forms.DockStyle.Top
        Me.ZandakaRow5.FormForeColor = System.Drawing.Color.Black
        Me.ZandakaRow5.kamokuName = Nothing
        Me.ZandakaRow5.kingaku = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ZandakaRow5.Location = New System.Drawing.Point(0, 120)
        Me.ZandakaRow5.Margin = New System.Windows.Forms.Padding(0)
        Me.ZandakaRow5.Name = "ZandakaRow5"
        Me.ZandakaRow5.Size = New System.Drawing.Size(329, 24)
        Me.ZandakaRow5.TabIndex = 5
        Me.ZandakaRow5.TabStop = False
        '
        'ZandakaRow4
        '
        Me.ZandakaRow4.BackColor = System.Drawing.Color.White
        Me.ZandakaRow4.code = Nothing
        Me.ZandakaRow4.Dock = System.Windows.Forms.DockStyle.Top
        Me.ZandakaRow4.FormForeColor = System.Drawing.Color.Black
        Me.ZandakaRow4.kamokuName = Nothing
        Me.ZandakaRow4.kingaku = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ZandakaRow4.Location = New System.Drawing.Point(0, 96)
        Me.ZandakaRow4.Margin = New System.Windows.Forms.Padding(0)
        Me.ZandakaRow4.Name = "ZandakaRow4"
        Me.ZandakaRow4.Size = New System.Drawing.Size(329, 24)
        Me.ZandakaRow4.TabIndex = 4
        Me.ZandakaRow4.TabStop = False
        '
        'ZandakaRow3
        '
        Me.ZandakaRow3.BackColor = System.Drawing.Color.White
        Me.ZandakaRow3.code = Nothing
        Me.ZandakaRow3.Dock = System.Windows.Forms.DockStyle.Top
        Me.ZandakaRow3.FormForeColor = System.Drawing.Color.Black
        Me.ZandakaRow3.kamokuName = Nothing
        Me.ZandakaRow3.kingaku = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ZandakaRow3.Location = New System.Drawing.Point(0, 72)
        Me.ZandakaRow3.Margin = New System.Windows.Forms.Padding(0)
        Me.ZandakaRow3.Name = "ZandakaRow3"
        Me.ZandakaRow3.Size = New System.Drawing.Size(329, 24)
        Me.ZandakaRow3.TabIndex = 3
        Me.ZandakaRow3.TabStop = False
        '
        'ZandakaRow2
        '
        Me.ZandakaRow2.BackColor = System.Drawing.Color.White
        Me.ZandakaRow2.code = Nothing
        Me.ZandakaRow2.Dock = System.Windows.Forms.DockStyle.Top
        Me.ZandakaRow2.FormForeColor = System.Drawing.Color.Black
        Me.ZandakaRow2.kamokuName = Nothing
        Me.ZandakaRow2.kingaku = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ZandakaRow2.Location = New System.Drawing.Point(0, 48)
        Me.ZandakaRow2.Margin = New System.Windows.Forms.Padding(0)
        Me.ZandakaRow2.Name = "ZandakaRow2"
        Me.ZandakaRow2.Size = New System.Drawing.Size(329, 24)
        Me.ZandakaRow2.TabIndex = 2
        Me.ZandakaRow2.TabStop = False
        '
        'ZandakaRow1
        '
        Me.ZandakaRow1.BackColor = System.Drawing.Color.White
        Me.ZandakaRow1.code = Nothing
        Me.ZandakaRow1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ZandakaRow1.FormForeColor = System.Drawing.Color.Black
        Me.ZandakaRow1.kamokuName = Nothing
        Me.ZandakaRow1.kingaku = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ZandakaRow1.Location = New System.Drawing.Point(0, 24)
        Me.ZandakaRow1.Margin = New System.Windows.Forms.Padding(0)
        Me.ZandakaRow1.Name = "ZandakaRow1"
        Me.ZandakaRow1.Size = New System.Drawing.Size(329, 24)
        Me.ZandakaRow1.TabIndex = 1
        Me.ZandakaRow1.TabStop = False
        '
        'ZandakaRow0
        '
        Me.ZandakaRow0.code = Nothing
        Me.ZandakaRow0.Dock = System.Windows.Forms.DockStyle.Top
        Me.ZandakaRow0.FormForeColor = System.Drawing.Color.Black
        Me.ZandakaRow0.kamokuName = Nothing
        Me.ZandakaRow0.kingaku = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ZandakaRow0.Location = New System.Drawing.Point(0, 0)
        Me.ZandakaRow0.Margin = New System.Windows.Forms.Padding(0)
        Me.ZandakaRow0.Name = "ZandakaRow0"
        Me.ZandakaRow0.Size = New System.Drawing.Size(329, 24)
        Me.ZandakaRow0.TabIndex = 0
        Me.ZandakaRow0.TabStop = False
        '
        'frmZaiFwZandakaGuideform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(329, 435)
        Me.Controls.Add(Me.pnlZandaka)
        Me.DoubleBuffered = True
        Me.MaximizeBox = False
        Me.Name = "frmZaiFwZandakaGuideform"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "残高表示"
        Me.pnlZandaka.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ZandakaRow0 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZandakaPopup
    Friend WithEvents ZandakaRow1 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZandakaPopup
    Friend WithEvents ZandakaRow2 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZandakaPopup
    Friend WithEvents ZandakaRow3 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZandakaPopup
    Friend WithEvents ZandakaRow4 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZandakaPopup
    Friend WithEvents ZandakaRow5 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZandakaPopup
    Friend WithEvents ZandakaRow6 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZandakaPopup
    Friend WithEvents ZandakaRow7 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZandakaPopup
    Friend WithEvents ZandakaRow8 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZandakaPopup
    Friend WithEvents ZandakaRow9 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZandakaPopup
    Friend WithEvents ZandakaRow10 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZandakaPopup
    Friend WithEvents pnlZandaka As System.Windows.Forms.Panel
    Friend WithEvents ZandakaRow17 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZandakaPopup
    Friend WithEvents ZandakaRow16 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZandakaPopup
    Friend WithEvents ZandakaRow15 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZandakaPopup
    Friend WithEvents ZandakaRow14 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZandakaPopup
    Friend WithEvents ZandakaRow13 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZandakaPopup
    Friend WithEvents ZandakaRow12 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZandakaPopup
    Friend WithEvents ZandakaRow11 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZandakaPopup
End Class
