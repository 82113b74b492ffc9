<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZaiFwSwInputKbnTextEditor
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUserControlBase

    'UserControl は dispose をオーバーライドしてコンポーネント一覧をクリーンアップします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtInputKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblInputKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtInputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.lblInputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        CType(Me.txtInputKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtInputKbn
        '
        Me.txtInputKbn.AllowSpace = GrapeCity.Win.Input.AllowSpace.Disable
        Me.txtInputKbn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInputKbn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtInputKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Hide, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtInputKbn.Format = "9"
        Me.txtInputKbn.HighlightText = True
        Me.txtInputKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtInputKbn.Location = New System.Drawing.Point(0, 0)
        Me.txtInputKbn.MaxLength = 1
        Me.txtInputKbn.Name = "txtInputKbn"
        Me.txtInputKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.GotoNext, GrapeCity.Win.Input.KeyActions.GotoPrevious})
        Me.txtInputKbn.Size = New System.Drawing.Size(40, 20)
        Me.txtInputKbn.TabIndex = 1
        Me.txtInputKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtInputKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'lblInputKbn
        '
        Appearance1.BackColorDisabled = System.Drawing.SystemColors.Control
        Appearance1.TextHAlignAsString = "Left"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblInputKbn.Appearance = Appearance1
        Me.lblInputKbn.BackColorInternal = System.Drawing.SystemColors.Window
        Me.lblInputKbn.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputKbn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInputKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputKbn.Location = New System.Drawing.Point(0, 0)
        Me.lblInputKbn.Name = "lblInputKbn"
        Me.lblInputKbn.Size = New System.Drawing.Size(40, 20)
        Me.lblInputKbn.TabIndex = 0
        '
        'ZaiFwSwInputKbnTextEditor
        '
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.Controls.Add(Me.lblInputKbn)
        Me.Controls.Add(Me.txtInputKbn)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Name = "ZaiFwSwInputKbnTextEditor"
        Me.Size = New System.Drawing.Size(40, 20)
        CType(Me.txtInputKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
