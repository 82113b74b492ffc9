<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiMsTekiyoGenponInput
    Inherits Framework.UI.TreeInputBase2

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

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Override1 As Infragistics.Win.UltraWinTree.Override = New Infragistics.Win.UltraWinTree.Override
        Me.pnlBaseFixedArea.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkBaseMoveItem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBaseTree.SuspendLayout()
        CType(Me.treBase, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'JalnorexGroupBox1
        '
        Me.JalnorexGroupBox1.ContentPadding.Bottom = 3
        Me.JalnorexGroupBox1.ContentPadding.Left = 3
        Me.JalnorexGroupBox1.ContentPadding.Right = 3
        Me.JalnorexGroupBox1.ContentPadding.Top = 3
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.JalnorexGroupBox1.HeaderAppearance = Appearance1
        '
        'chkBaseMoveItem
        '
        Me.chkBaseMoveItem.Checked = True
        Me.chkBaseMoveItem.CheckState = System.Windows.Forms.CheckState.Checked
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.GyomuName = "01 新サンプル法人用"
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        Me.uclBaseHeader.IsDisplayKomonInfo = False
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F11Enabled = False
        Me.uclBaseFunction.F5Enabled = False
        Me.uclBaseFunction.F6Enabled = False
        Me.uclBaseFunction.F7Enabled = False
        Me.uclBaseFunction.F8Enabled = False
        Me.uclBaseFunction.F9KeyText = "出力指示"
        Me.uclBaseFunction.SF10Enabled = False
        Me.uclBaseFunction.SF11Enabled = False
        Me.uclBaseFunction.SF1Enabled = False
        Me.uclBaseFunction.SF2Enabled = False
        Me.uclBaseFunction.SF3Enabled = False
        Me.uclBaseFunction.SF5Enabled = False
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後退"
        Me.uclBaseFunction.SF8Enabled = False
        Me.uclBaseFunction.SF9Enabled = False
        '
        'treBase
        '
        Override1.SelectionType = Infragistics.Win.UltraWinTree.SelectType.None
        Me.treBase.Override = Override1
        '
        'frmZaiMsTekiyoGenponInput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.MaxInstancePage = 3
        Me.Name = "frmZaiMsTekiyoGenponInput"
        Me.Text = "摘要登録・訂正"
        Me.pnlBaseFixedArea.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkBaseMoveItem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBaseTree.ResumeLayout(False)
        CType(Me.treBase, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
