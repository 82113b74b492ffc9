<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiSwRelateShiwakeShiji
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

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

    Friend WithEvents btnClose As Jalnorex.Ixvorio.Framework.UI.JalnorexFunctionButton
    Friend WithEvents btnOK As Jalnorex.Ixvorio.Framework.UI.JalnorexFunctionButton
    Friend WithEvents pnlOKClose As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiSwRelateShiwakeShiji))
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.btnClose = New Jalnorex.Ixvorio.Framework.UI.JalnorexFunctionButton()
        Me.btnOK = New Jalnorex.Ixvorio.Framework.UI.JalnorexFunctionButton()
        Me.pnlOKClose = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optSelectValue0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optSelectValue2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optSelectValue3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbRelateShiwake = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optSelectValue4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optSelectValue1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlOKClose.SuspendLayout()
        CType(Me.gpbRelateShiwake, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbRelateShiwake.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.ExecuteEnterClick = False
        Me.btnClose.FunctionButtonText = "閉じる"
        Me.btnClose.FunctionImage = CType(resources.GetObject("btnClose.FunctionImage"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(98, 3)
        Me.btnClose.MoveShiftEnter = True
        Me.btnClose.Name = "btnClose"
        Me.btnClose.ShiftButtonText = Nothing
        Me.btnClose.ShiftImage = Nothing
        Me.btnClose.Size = New System.Drawing.Size(88, 31)
        Me.btnClose.TabIndex = 11
        Me.btnClose.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnOK.ExecuteEnterClick = False
        Me.btnOK.FunctionButtonText = "表示"
        Me.btnOK.FunctionImage = CType(resources.GetObject("btnOK.FunctionImage"), System.Drawing.Image)
        Me.btnOK.Location = New System.Drawing.Point(3, 3)
        Me.btnOK.MoveShiftEnter = True
        Me.btnOK.Name = "btnOK"
        Me.btnOK.ShiftButtonText = Nothing
        Me.btnOK.ShiftImage = Nothing
        Me.btnOK.Size = New System.Drawing.Size(88, 31)
        Me.btnOK.TabIndex = 10
        Me.btnOK.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'pnlOKClose
        '
        Me.pnlOKClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOKClose.Controls.Add(Me.btnOK)
        Me.pnlOKClose.Controls.Add(Me.btnClose)
        Me.pnlOKClose.Location = New System.Drawing.Point(243, 180)
        Me.pnlOKClose.Name = "pnlOKClose"
        Me.pnlOKClose.Size = New System.Drawing.Size(189, 37)
        Me.pnlOKClose.TabIndex = 1
        '
        'optSelectValue0
        '
        Me.optSelectValue0.Checked = True
        Me.optSelectValue0.Location = New System.Drawing.Point(19, 27)
        Me.optSelectValue0.Name = "optSelectValue0"
        Me.optSelectValue0.Size = New System.Drawing.Size(365, 20)
        Me.optSelectValue0.TabIndex = 0
        Me.optSelectValue0.TabStop = True
        Me.optSelectValue0.Text = "同一日付、同一伝票番号の仕訳を表示する"
        '
        'optSelectValue2
        '
        Me.optSelectValue2.Location = New System.Drawing.Point(19, 77)
        Me.optSelectValue2.Name = "optSelectValue2"
        Me.optSelectValue2.Size = New System.Drawing.Size(365, 20)
        Me.optSelectValue2.TabIndex = 2
        Me.optSelectValue2.Text = "同一日付で、１つ前の伝票番号の仕訳を表示する"
        '
        'optSelectValue3
        '
        Me.optSelectValue3.Location = New System.Drawing.Point(19, 102)
        Me.optSelectValue3.Name = "optSelectValue3"
        Me.optSelectValue3.Size = New System.Drawing.Size(365, 20)
        Me.optSelectValue3.TabIndex = 3
        Me.optSelectValue3.Text = "同一日付で、１つ後の伝票番号の仕訳を表示する"
        '
        'gpbRelateShiwake
        '
        Me.gpbRelateShiwake.Controls.Add(Me.optSelectValue4)
        Me.gpbRelateShiwake.Controls.Add(Me.optSelectValue1)
        Me.gpbRelateShiwake.Controls.Add(Me.optSelectValue0)
        Me.gpbRelateShiwake.Controls.Add(Me.optSelectValue3)
        Me.gpbRelateShiwake.Controls.Add(Me.optSelectValue2)
        Me.gpbRelateShiwake.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance5.ForeColor = System.Drawing.Color.Blue
        Me.gpbRelateShiwake.HeaderAppearance = Appearance5
        Me.gpbRelateShiwake.Location = New System.Drawing.Point(12, 12)
        Me.gpbRelateShiwake.Name = "gpbRelateShiwake"
        Me.gpbRelateShiwake.Size = New System.Drawing.Size(410, 162)
        Me.gpbRelateShiwake.TabIndex = 0
        Me.gpbRelateShiwake.Text = "関連仕訳表示指示"
        '
        'optSelectValue4
        '
        Me.optSelectValue4.Location = New System.Drawing.Point(19, 127)
        Me.optSelectValue4.Name = "optSelectValue4"
        Me.optSelectValue4.Size = New System.Drawing.Size(365, 20)
        Me.optSelectValue4.TabIndex = 4
        Me.optSelectValue4.Text = "表示している関連仕訳をすべて非表示にする"
        '
        'optSelectValue1
        '
        Me.optSelectValue1.Location = New System.Drawing.Point(19, 52)
        Me.optSelectValue1.Name = "optSelectValue1"
        Me.optSelectValue1.Size = New System.Drawing.Size(353, 20)
        Me.optSelectValue1.TabIndex = 1
        Me.optSelectValue1.Text = "同一日付で、諸口勘定/複合勘定の仕訳を表示する"
        '
        'frmZaiSwRelateShiwakeShiji
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(434, 222)
        Me.Controls.Add(Me.gpbRelateShiwake)
        Me.Controls.Add(Me.pnlOKClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(320, 220)
        Me.Name = "frmZaiSwRelateShiwakeShiji"
        Me.Text = "関連仕訳表示指示"
        Me.pnlOKClose.ResumeLayout(False)
        CType(Me.gpbRelateShiwake, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbRelateShiwake.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents optSelectValue0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optSelectValue2 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optSelectValue3 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbRelateShiwake As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents optSelectValue4 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optSelectValue1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
End Class
