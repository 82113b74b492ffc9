Namespace Zai.Fw.Report
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiFwRangaiSettei
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

    'Form は Dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents pnlTree As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexPanel2 As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexTree1 As Jalnorex.Ixvorio.Framework.UI.JalnorexTree
    Friend WithEvents JalnorexGroupBox1 As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents btnOK As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents btnCancel As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents pnlSetting As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents treReports As Jalnorex.Ixvorio.Framework.UI.JalnorexTree
    Friend WithEvents gpbSetting As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents chkTrademark As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents optJimusyo As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKomonsaki As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents lblPrintTrademark As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblOutputLocation1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblOutputLocation2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents chkTimestamp As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents pnlPrintTrademark As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents pnlOutputLocation1 As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents pnlOutputLocation2 As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optUpperRight1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optUpperLeft1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optUpperRight2 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optUpperLeft2 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optLowerRight2 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optLowerLeft2 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optLowerRight1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optLowerLeft1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents picSample1 As Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox
    Friend WithEvents picSample2 As Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.pnlTree = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.treReports = New Jalnorex.Ixvorio.Framework.UI.JalnorexTree
        Me.pnlSetting = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.btnCancel = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton
        Me.btnOK = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton
        Me.gpbSetting = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.pnlOutputLocation2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optUpperRight2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.picSample2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox
        Me.optLowerLeft2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optLowerRight2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optUpperLeft2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.pnlOutputLocation1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optLowerLeft1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.picSample1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox
        Me.optUpperRight1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optUpperLeft1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optLowerRight1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.pnlPrintTrademark = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optJimusyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optKomonsaki = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.lblOutputLocation2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.chkTimestamp = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.lblOutputLocation1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblPrintTrademark = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.chkTrademark = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.pnlTree.SuspendLayout()
        CType(Me.treReports, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSetting.SuspendLayout()
        CType(Me.gpbSetting, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSetting.SuspendLayout()
        Me.pnlOutputLocation2.SuspendLayout()
        Me.pnlOutputLocation1.SuspendLayout()
        Me.pnlPrintTrademark.SuspendLayout()
        CType(Me.chkTimestamp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTrademark, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlTree
        '
        Me.pnlTree.Controls.Add(Me.treReports)
        Me.pnlTree.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlTree.Location = New System.Drawing.Point(0, 0)
        Me.pnlTree.Name = "pnlTree"
        Me.pnlTree.Padding = New System.Windows.Forms.Padding(5)
        Me.pnlTree.Size = New System.Drawing.Size(200, 408)
        Me.pnlTree.TabIndex = 1
        '
        'treReports
        '
        Me.treReports.Dock = System.Windows.Forms.DockStyle.Fill
        Me.treReports.HideSelection = False
        Me.treReports.Location = New System.Drawing.Point(5, 5)
        Me.treReports.Name = "treReports"
        Me.treReports.Size = New System.Drawing.Size(190, 398)
        Me.treReports.TabIndex = 0
        '
        'pnlSetting
        '
        Me.pnlSetting.Controls.Add(Me.btnCancel)
        Me.pnlSetting.Controls.Add(Me.btnOK)
        Me.pnlSetting.Controls.Add(Me.gpbSetting)
        Me.pnlSetting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlSetting.Location = New System.Drawing.Point(200, 0)
        Me.pnlSetting.Name = "pnlSetting"
        Me.pnlSetting.Size = New System.Drawing.Size(466, 408)
        Me.pnlSetting.TabIndex = 0
        '
        'btnCancel
        '
        Me.btnCancel.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ExecuteEnterClick = False
        Me.btnCancel.Location = New System.Drawing.Point(362, 366)
        Me.btnCancel.MoveShiftEnter = True
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnOK
        '
        Me.btnOK.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnOK.ExecuteEnterClick = False
        Me.btnOK.Location = New System.Drawing.Point(282, 366)
        Me.btnOK.MoveShiftEnter = True
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "OK"
        Me.btnOK.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'gpbSetting
        '
        Me.gpbSetting.Controls.Add(Me.pnlOutputLocation2)
        Me.gpbSetting.Controls.Add(Me.pnlOutputLocation1)
        Me.gpbSetting.Controls.Add(Me.pnlPrintTrademark)
        Me.gpbSetting.Controls.Add(Me.lblOutputLocation2)
        Me.gpbSetting.Controls.Add(Me.chkTimestamp)
        Me.gpbSetting.Controls.Add(Me.lblOutputLocation1)
        Me.gpbSetting.Controls.Add(Me.lblPrintTrademark)
        Me.gpbSetting.Controls.Add(Me.chkTrademark)
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbSetting.HeaderAppearance = Appearance1
        Me.gpbSetting.Location = New System.Drawing.Point(22, 22)
        Me.gpbSetting.Name = "gpbSetting"
        Me.gpbSetting.Size = New System.Drawing.Size(416, 332)
        Me.gpbSetting.TabIndex = 0
        Me.gpbSetting.Text = "欄外出力"
        '
        'pnlOutputLocation2
        '
        Me.pnlOutputLocation2.Controls.Add(Me.optUpperRight2)
        Me.pnlOutputLocation2.Controls.Add(Me.picSample2)
        Me.pnlOutputLocation2.Controls.Add(Me.optLowerLeft2)
        Me.pnlOutputLocation2.Controls.Add(Me.optLowerRight2)
        Me.pnlOutputLocation2.Controls.Add(Me.optUpperLeft2)
        Me.pnlOutputLocation2.Enabled = False
        Me.pnlOutputLocation2.Location = New System.Drawing.Point(164, 216)
        Me.pnlOutputLocation2.Name = "pnlOutputLocation2"
        Me.pnlOutputLocation2.Size = New System.Drawing.Size(168, 96)
        Me.pnlOutputLocation2.TabIndex = 4
        Me.pnlOutputLocation2.TabStop = True
        '
        'optUpperRight2
        '
        Me.optUpperRight2.Checked = True
        Me.optUpperRight2.Location = New System.Drawing.Point(112, 0)
        Me.optUpperRight2.Name = "optUpperRight2"
        Me.optUpperRight2.Size = New System.Drawing.Size(56, 20)
        Me.optUpperRight2.TabIndex = 1
        Me.optUpperRight2.TabStop = True
        Me.optUpperRight2.Text = "右上"
        '
        'picSample2
        '
        Me.picSample2.BackColor = System.Drawing.Color.White
        Me.picSample2.BorderShadowColor = System.Drawing.Color.Empty
        Me.picSample2.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.picSample2.Location = New System.Drawing.Point(56, 16)
        Me.picSample2.Name = "picSample2"
        Me.picSample2.Size = New System.Drawing.Size(52, 60)
        Me.picSample2.TabIndex = 16
        '
        'optLowerLeft2
        '
        Me.optLowerLeft2.Location = New System.Drawing.Point(0, 76)
        Me.optLowerLeft2.Name = "optLowerLeft2"
        Me.optLowerLeft2.Size = New System.Drawing.Size(56, 20)
        Me.optLowerLeft2.TabIndex = 2
        Me.optLowerLeft2.Text = "左下"
        '
        'optLowerRight2
        '
        Me.optLowerRight2.Location = New System.Drawing.Point(112, 76)
        Me.optLowerRight2.Name = "optLowerRight2"
        Me.optLowerRight2.Size = New System.Drawing.Size(56, 20)
        Me.optLowerRight2.TabIndex = 3
        Me.optLowerRight2.Text = "右下"
        '
        'optUpperLeft2
        '
        Me.optUpperLeft2.Location = New System.Drawing.Point(0, 0)
        Me.optUpperLeft2.Name = "optUpperLeft2"
        Me.optUpperLeft2.Size = New System.Drawing.Size(56, 20)
        Me.optUpperLeft2.TabIndex = 0
        Me.optUpperLeft2.Text = "左上"
        '
        'pnlOutputLocation1
        '
        Me.pnlOutputLocation1.Controls.Add(Me.optLowerLeft1)
        Me.pnlOutputLocation1.Controls.Add(Me.picSample1)
        Me.pnlOutputLocation1.Controls.Add(Me.optUpperRight1)
        Me.pnlOutputLocation1.Controls.Add(Me.optUpperLeft1)
        Me.pnlOutputLocation1.Controls.Add(Me.optLowerRight1)
        Me.pnlOutputLocation1.Enabled = False
        Me.pnlOutputLocation1.Location = New System.Drawing.Point(164, 84)
        Me.pnlOutputLocation1.Name = "pnlOutputLocation1"
        Me.pnlOutputLocation1.Size = New System.Drawing.Size(168, 96)
        Me.pnlOutputLocation1.TabIndex = 2
        Me.pnlOutputLocation1.TabStop = True
        '
        'optLowerLeft1
        '
        Me.optLowerLeft1.Location = New System.Drawing.Point(0, 76)
        Me.optLowerLeft1.Name = "optLowerLeft1"
        Me.optLowerLeft1.Size = New System.Drawing.Size(56, 20)
        Me.optLowerLeft1.TabIndex = 2
        Me.optLowerLeft1.Text = "左下"
        '
        'picSample1
        '
        Me.picSample1.BackColor = System.Drawing.Color.White
        Me.picSample1.BorderShadowColor = System.Drawing.Color.Empty
        Me.picSample1.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.picSample1.Location = New System.Drawing.Point(56, 16)
        Me.picSample1.Name = "picSample1"
        Me.picSample1.Size = New System.Drawing.Size(52, 60)
        Me.picSample1.TabIndex = 15
        '
        'optUpperRight1
        '
        Me.optUpperRight1.Location = New System.Drawing.Point(112, 0)
        Me.optUpperRight1.Name = "optUpperRight1"
        Me.optUpperRight1.Size = New System.Drawing.Size(56, 20)
        Me.optUpperRight1.TabIndex = 1
        Me.optUpperRight1.Text = "右上"
        '
        'optUpperLeft1
        '
        Me.optUpperLeft1.Location = New System.Drawing.Point(0, 0)
        Me.optUpperLeft1.Name = "optUpperLeft1"
        Me.optUpperLeft1.Size = New System.Drawing.Size(56, 20)
        Me.optUpperLeft1.TabIndex = 0
        Me.optUpperLeft1.Text = "左上"
        '
        'optLowerRight1
        '
        Me.optLowerRight1.Checked = True
        Me.optLowerRight1.Location = New System.Drawing.Point(112, 76)
        Me.optLowerRight1.Name = "optLowerRight1"
        Me.optLowerRight1.Size = New System.Drawing.Size(56, 20)
        Me.optLowerRight1.TabIndex = 3
        Me.optLowerRight1.TabStop = True
        Me.optLowerRight1.Text = "右下"
        '
        'pnlPrintTrademark
        '
        Me.pnlPrintTrademark.Controls.Add(Me.optJimusyo)
        Me.pnlPrintTrademark.Controls.Add(Me.optKomonsaki)
        Me.pnlPrintTrademark.Enabled = False
        Me.pnlPrintTrademark.Location = New System.Drawing.Point(164, 56)
        Me.pnlPrintTrademark.Name = "pnlPrintTrademark"
        Me.pnlPrintTrademark.Size = New System.Drawing.Size(208, 20)
        Me.pnlPrintTrademark.TabIndex = 1
        Me.pnlPrintTrademark.TabStop = True
        '
        'optJimusyo
        '
        Me.optJimusyo.Location = New System.Drawing.Point(0, 0)
        Me.optJimusyo.Name = "optJimusyo"
        Me.optJimusyo.Size = New System.Drawing.Size(92, 20)
        Me.optJimusyo.TabIndex = 0
        Me.optJimusyo.Text = "事務所用"
        '
        'optKomonsaki
        '
        Me.optKomonsaki.Location = New System.Drawing.Point(112, 0)
        Me.optKomonsaki.Name = "optKomonsaki"
        Me.optKomonsaki.Size = New System.Drawing.Size(92, 20)
        Me.optKomonsaki.TabIndex = 1
        Me.optKomonsaki.Text = "顧問先用"
        '
        'lblOutputLocation2
        '
        Me.lblOutputLocation2.Location = New System.Drawing.Point(52, 216)
        Me.lblOutputLocation2.Name = "lblOutputLocation2"
        Me.lblOutputLocation2.Size = New System.Drawing.Size(88, 20)
        Me.lblOutputLocation2.TabIndex = 10
        Me.lblOutputLocation2.Text = "出力位置："
        '
        'chkTimestamp
        '
        Me.chkTimestamp.Location = New System.Drawing.Point(24, 192)
        Me.chkTimestamp.Name = "chkTimestamp"
        Me.chkTimestamp.Size = New System.Drawing.Size(144, 16)
        Me.chkTimestamp.TabIndex = 3
        Me.chkTimestamp.Text = "タイムスタンプ出力"
        '
        'lblOutputLocation1
        '
        Me.lblOutputLocation1.Location = New System.Drawing.Point(52, 84)
        Me.lblOutputLocation1.Name = "lblOutputLocation1"
        Me.lblOutputLocation1.Size = New System.Drawing.Size(88, 20)
        Me.lblOutputLocation1.TabIndex = 6
        Me.lblOutputLocation1.Text = "出力位置："
        '
        'lblPrintTrademark
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblPrintTrademark.Appearance = Appearance2
        Me.lblPrintTrademark.Location = New System.Drawing.Point(52, 56)
        Me.lblPrintTrademark.Name = "lblPrintTrademark"
        Me.lblPrintTrademark.Size = New System.Drawing.Size(88, 20)
        Me.lblPrintTrademark.TabIndex = 3
        Me.lblPrintTrademark.Text = "出力商標："
        '
        'chkTrademark
        '
        Me.chkTrademark.Location = New System.Drawing.Point(24, 32)
        Me.chkTrademark.Name = "chkTrademark"
        Me.chkTrademark.Size = New System.Drawing.Size(92, 16)
        Me.chkTrademark.TabIndex = 0
        Me.chkTrademark.Text = "商標出力"
        '
        'frmZaiFwRangaiSettei
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 15)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(666, 408)
        Me.Controls.Add(Me.pnlSetting)
        Me.Controls.Add(Me.pnlTree)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmZaiFwRangaiSettei"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "欄外出力設定"
        Me.pnlTree.ResumeLayout(False)
        CType(Me.treReports, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSetting.ResumeLayout(False)
        CType(Me.gpbSetting, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSetting.ResumeLayout(False)
        Me.pnlOutputLocation2.ResumeLayout(False)
        Me.pnlOutputLocation1.ResumeLayout(False)
        Me.pnlPrintTrademark.ResumeLayout(False)
        CType(Me.chkTimestamp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTrademark, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
