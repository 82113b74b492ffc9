<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiSwInvoiceKeikasochi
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

    Friend WithEvents btnOK As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Private WithEvents shtToukiHendouSagaku As Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim SheetToolTipDataCollection1 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiSwInvoiceKeikasochi))
        Me.btnOK = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton
        Me.shtToukiHendouSagaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
        CType(Me.shtToukiHendouSagaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnOK.ExecuteEnterClick = False
        Me.btnOK.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOK.Location = New System.Drawing.Point(767, 146)
        Me.btnOK.MoveShiftEnter = True
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 32)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = "OK"
        Me.btnOK.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'shtToukiHendouSagaku
        '
        Me.shtToukiHendouSagaku.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.shtToukiHendouSagaku.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.shtToukiHendouSagaku.Data = CType(resources.GetObject("shtToukiHendouSagaku.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtToukiHendouSagaku.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.SheetHelpKind.Help1
        Me.shtToukiHendouSagaku.HoldBackColor = System.Drawing.Color.Empty
        Me.shtToukiHendouSagaku.HoldForeColor = System.Drawing.Color.Empty
        Me.shtToukiHendouSagaku.Location = New System.Drawing.Point(5, 7)
        Me.shtToukiHendouSagaku.Name = "shtToukiHendouSagaku"
        Me.shtToukiHendouSagaku.Size = New System.Drawing.Size(844, 124)
        Me.shtToukiHendouSagaku.TabIndex = 1
        Me.shtToukiHendouSagaku.TabStop = False
        Me.shtToukiHendouSagaku.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'frmZaiSwInvoiceKeikasochi
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(854, 190)
        Me.Controls.Add(Me.shtToukiHendouSagaku)
        Me.Controls.Add(Me.btnOK)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.IsExpansion = True
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(870, 999999)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(870, 148)
        Me.Name = "frmZaiSwInvoiceKeikasochi"
        Me.Text = "経過措置 期末残高確認"
        CType(Me.shtToukiHendouSagaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
