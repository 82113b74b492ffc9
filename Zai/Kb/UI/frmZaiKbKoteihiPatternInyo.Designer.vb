Partial Class frmZaiKbKoteihiPatternInyo
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

    ' フォームがコンポーネントをクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    ' Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnCancel As Framework.UI.JalnorexButton
    Friend WithEvents btnOK As Framework.UI.JalnorexButton
    Friend WithEvents gpbPatternType As Framework.UI.JalnorexGroupBox
    Friend WithEvents optPatternType4 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optPatternType3 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optPatternType2 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optPatternType1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optPatternType0 As Framework.UI.JalnorexRadioButton

    ' メモ: プロシージャは Windows フォーム デザイナで必要です。
    ' Windows フォーム デザイナを使用して変更できます。  
    ' コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.gpbPatternType = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.optPatternType4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optPatternType3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optPatternType2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optPatternType1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optPatternType0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.btnCancel = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton
        Me.btnOK = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton
        CType(Me.gpbPatternType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbPatternType.SuspendLayout()
        Me.SuspendLayout()
        '
        'gpbPatternType
        '
        Me.gpbPatternType.Controls.Add(Me.optPatternType4)
        Me.gpbPatternType.Controls.Add(Me.optPatternType3)
        Me.gpbPatternType.Controls.Add(Me.optPatternType2)
        Me.gpbPatternType.Controls.Add(Me.optPatternType1)
        Me.gpbPatternType.Controls.Add(Me.optPatternType0)
        Me.gpbPatternType.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance24.ForeColor = System.Drawing.Color.Blue
        Me.gpbPatternType.HeaderAppearance = Appearance24
        Me.gpbPatternType.Location = New System.Drawing.Point(16, 12)
        Me.gpbPatternType.Name = "gpbPatternType"
        Me.gpbPatternType.Size = New System.Drawing.Size(448, 108)
        Me.gpbPatternType.SupportThemes = False
        Me.gpbPatternType.TabIndex = 2
        Me.gpbPatternType.Text = "パターン種類選択"
        '
        'optPatternType4
        '
        Me.optPatternType4.Location = New System.Drawing.Point(312, 72)
        Me.optPatternType4.Name = "optPatternType4"
        Me.optPatternType4.Size = New System.Drawing.Size(120, 20)
        Me.optPatternType4.TabIndex = 4
        Me.optPatternType4.Text = "Ｅ 業種平均３"
        '
        'optPatternType3
        '
        Me.optPatternType3.Location = New System.Drawing.Point(168, 72)
        Me.optPatternType3.Name = "optPatternType3"
        Me.optPatternType3.Size = New System.Drawing.Size(120, 20)
        Me.optPatternType3.TabIndex = 3
        Me.optPatternType3.Text = "Ｄ 業種平均２"
        '
        'optPatternType2
        '
        Me.optPatternType2.Location = New System.Drawing.Point(24, 72)
        Me.optPatternType2.Name = "optPatternType2"
        Me.optPatternType2.Size = New System.Drawing.Size(120, 20)
        Me.optPatternType2.TabIndex = 2
        Me.optPatternType2.Text = "Ｃ 業種平均１"
        '
        'optPatternType1
        '
        Me.optPatternType1.Location = New System.Drawing.Point(168, 32)
        Me.optPatternType1.Name = "optPatternType1"
        Me.optPatternType1.Size = New System.Drawing.Size(120, 20)
        Me.optPatternType1.TabIndex = 1
        Me.optPatternType1.Text = "Ｂ 全て　100％"
        '
        'optPatternType0
        '
        Me.optPatternType0.Checked = True
        Me.optPatternType0.Location = New System.Drawing.Point(24, 32)
        Me.optPatternType0.Name = "optPatternType0"
        Me.optPatternType0.Size = New System.Drawing.Size(104, 20)
        Me.optPatternType0.TabIndex = 0
        Me.optPatternType0.TabStop = True
        Me.optPatternType0.Text = "Ａ 全て　0％"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ExecuteEnterClick = False
        Me.btnCancel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(376, 136)
        Me.btnCancel.MoveShiftEnter = True
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 32)
        Me.btnCancel.TabIndex = 11
        Me.btnCancel.Text = "ｷｬﾝｾﾙ"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.ExecuteEnterClick = False
        Me.btnOK.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOK.Location = New System.Drawing.Point(272, 136)
        Me.btnOK.MoveShiftEnter = True
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 32)
        Me.btnOK.TabIndex = 10
        Me.btnOK.Text = "ＯＫ"
        '
        'frmZaiKbKoteihiPatternInyo
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(480, 182)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.gpbPatternType)
        Me.MaximizeBox = False
        Me.Name = "frmZaiKbKoteihiPatternInyo"
        Me.Text = "パターン引用選択"
        CType(Me.gpbPatternType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbPatternType.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
