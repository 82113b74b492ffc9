<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZaiFwSwTannitsuJishoTextEditor
    Inherits ZaiFwUserControlBase

    'コントロールは、コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナに必要です。
    Private components As System.ComponentModel.IContainer

    Public WithEvents lblSelectDenpyoNumber As Framework.UI.JalnorexLabel
    Public WithEvents txtShiwakeJisho As Framework.UI.JalnorexTextEditor

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtShiwakeJisho = New Framework.UI.JalnorexTextEditor()
        Me.lblSelectDenpyoNumber = New Framework.UI.JalnorexLabel()
        CType(Me.txtShiwakeJisho, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtShiwakeJisho
        '
        Me.txtShiwakeJisho.AllowSpace = GrapeCity.Win.Input.AllowSpace.None
        Me.txtShiwakeJisho.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtShiwakeJisho.DisabledBackColor = System.Drawing.SystemColors.Window
        Me.txtShiwakeJisho.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiwakeJisho.Format = "Aa9"
        Me.txtShiwakeJisho.HighlightText = True
        Me.txtShiwakeJisho.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtShiwakeJisho.Location = New System.Drawing.Point(0, 0)
        Me.txtShiwakeJisho.MaxLength = 3
        Me.txtShiwakeJisho.Name = "txtShiwakeJisho"
        Me.txtShiwakeJisho.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShiwakeJisho.Size = New System.Drawing.Size(60, 18)
        Me.txtShiwakeJisho.TabIndex = 0
        Me.txtShiwakeJisho.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtShiwakeJisho.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblSelectDenpyoNumber
        '
        Me.lblSelectDenpyoNumber.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Appearance1.BorderColor = System.Drawing.Color.SteelBlue
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblSelectDenpyoNumber.Appearance = Appearance1
        Me.lblSelectDenpyoNumber.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSelectDenpyoNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSelectDenpyoNumber.Location = New System.Drawing.Point(0, 17)
        Me.lblSelectDenpyoNumber.Name = "lblSelectDenpyoNumber"
        Me.lblSelectDenpyoNumber.Size = New System.Drawing.Size(60, 18)
        Me.lblSelectDenpyoNumber.TabIndex = 1
        Me.lblSelectDenpyoNumber.Text = "連番"
        '
        'ZaiFwSwTannitsuJishoTextEditor
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.txtShiwakeJisho)
        Me.Controls.Add(Me.lblSelectDenpyoNumber)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Name = "ZaiFwSwTannitsuJishoTextEditor"
        Me.Size = New System.Drawing.Size(60, 35)
        CType(Me.txtShiwakeJisho, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
