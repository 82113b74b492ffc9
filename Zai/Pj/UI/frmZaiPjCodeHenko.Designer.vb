<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiPjCodeHenko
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

    Friend WithEvents lblMongon As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents btnHenko As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents lblHenkoMae As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblMaeToAto As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblHenkoAto As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtProjectCodeMae As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtProjectCodeAto As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents btnCancel As Jalnorex.Ixvorio.Framework.UI.JalnorexButton


    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.lblMongon = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.btnCancel = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton
        Me.btnHenko = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton
        Me.lblHenkoMae = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblMaeToAto = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblHenkoAto = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtProjectCodeMae = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtProjectCodeAto = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        CType(Me.txtProjectCodeMae, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProjectCodeAto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblMongon
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblMongon.Appearance = Appearance1
        Me.lblMongon.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMongon.Location = New System.Drawing.Point(8, 8)
        Me.lblMongon.Name = "lblMongon"
        Me.lblMongon.Size = New System.Drawing.Size(264, 24)
        Me.lblMongon.TabIndex = 99
        Me.lblMongon.Text = "プロジェクトコードの変更をおこないます。"
        '
        'btnCancel
        '
        Me.btnCancel.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnCancel.ExecuteEnterClick = False
        Me.btnCancel.Location = New System.Drawing.Point(200, 80)
        Me.btnCancel.MoveShiftEnter = True
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 32)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "ｷｬﾝｾﾙ"
        Me.btnCancel.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHenko
        '
        Me.btnHenko.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHenko.ExecuteEnterClick = False
        Me.btnHenko.Location = New System.Drawing.Point(96, 80)
        Me.btnHenko.MoveShiftEnter = True
        Me.btnHenko.Name = "btnHenko"
        Me.btnHenko.Size = New System.Drawing.Size(88, 32)
        Me.btnHenko.TabIndex = 1
        Me.btnHenko.Text = "変更"
        Me.btnHenko.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblHenkoMae
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblHenkoMae.Appearance = Appearance2
        Me.lblHenkoMae.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHenkoMae.Location = New System.Drawing.Point(24, 40)
        Me.lblHenkoMae.Name = "lblHenkoMae"
        Me.lblHenkoMae.Size = New System.Drawing.Size(64, 24)
        Me.lblHenkoMae.TabIndex = 101
        Me.lblHenkoMae.Text = "変更前 ："
        '
        'lblMaeToAto
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblMaeToAto.Appearance = Appearance3
        Me.lblMaeToAto.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaeToAto.Location = New System.Drawing.Point(144, 40)
        Me.lblMaeToAto.Name = "lblMaeToAto"
        Me.lblMaeToAto.Size = New System.Drawing.Size(28, 24)
        Me.lblMaeToAto.TabIndex = 104
        Me.lblMaeToAto.Text = "→"
        '
        'lblHenkoAto
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblHenkoAto.Appearance = Appearance4
        Me.lblHenkoAto.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHenkoAto.Location = New System.Drawing.Point(176, 40)
        Me.lblHenkoAto.Name = "lblHenkoAto"
        Me.lblHenkoAto.Size = New System.Drawing.Size(64, 24)
        Me.lblHenkoAto.TabIndex = 106
        Me.lblHenkoAto.Text = "変更後 ："
        '
        'txtProjectCodeMae
        '
        Me.txtProjectCodeMae.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtProjectCodeMae.ControlEffect = GrapeCity.Win.Input.ControlEffect.SinkFocus
        Me.txtProjectCodeMae.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Disabled, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtProjectCodeMae.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtProjectCodeMae.Location = New System.Drawing.Point(88, 42)
        Me.txtProjectCodeMae.Name = "txtProjectCodeMae"
        Me.txtProjectCodeMae.ReadOnly = True
        Me.txtProjectCodeMae.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtProjectCodeMae.Size = New System.Drawing.Size(40, 20)
        Me.txtProjectCodeMae.TabIndex = 107
        Me.txtProjectCodeMae.TabStop = False
        '
        'txtProjectCodeAto
        '
        Me.txtProjectCodeAto.ControlEffect = GrapeCity.Win.Input.ControlEffect.SinkFocus
        Me.txtProjectCodeAto.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Disabled, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtProjectCodeAto.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtProjectCodeAto.Format = "Aa9"
        Me.txtProjectCodeAto.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtProjectCodeAto.Location = New System.Drawing.Point(240, 42)
        Me.txtProjectCodeAto.MaxLength = 3
        Me.txtProjectCodeAto.Name = "txtProjectCodeAto"
        Me.txtProjectCodeAto.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtProjectCodeAto.Size = New System.Drawing.Size(40, 20)
        Me.txtProjectCodeAto.TabIndex = 0
        '
        'frmZaiPjCodeHenko
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(306, 126)
        Me.Controls.Add(Me.txtProjectCodeAto)
        Me.Controls.Add(Me.txtProjectCodeMae)
        Me.Controls.Add(Me.lblHenkoAto)
        Me.Controls.Add(Me.lblMaeToAto)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnHenko)
        Me.Controls.Add(Me.lblHenkoMae)
        Me.Controls.Add(Me.lblMongon)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmZaiPjCodeHenko"
        Me.Text = "プロジェクトコード変更"
        CType(Me.txtProjectCodeMae, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProjectCodeAto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
