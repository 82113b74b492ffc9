<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZaiFwSwShiwakeStackerTextEditor
    Inherits ZaiFwUserControlBase

    'コンポーネント デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャはコンポーネント デザイナーで必要です。
    'コンポーネント デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Public WithEvents lblSelectDenpyoNumber As Framework.UI.JalnorexLabel
    Public WithEvents txtShiwakeStacker As ZaiFwRangeSplitNumberEditor

    'メモ: 以下のプロシージャはコンポーネント デザイナーで必要です。
    'コンポーネント デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtShiwakeStacker = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwRangeSplitNumberEditor()
        Me.lblSelectDenpyoNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        CType(Me.txtShiwakeStacker, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtShiwakeStacker
        '
        Me.txtShiwakeStacker.AllowSpace = CType(0, GrapeCity.Win.Input.AllowSpace)
        Me.txtShiwakeStacker.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txtShiwakeStacker.DataMaxNumber = -1
        Me.txtShiwakeStacker.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiwakeStacker.Format = "#"
        Me.txtShiwakeStacker.HighlightText = True
        Me.txtShiwakeStacker.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtShiwakeStacker.Location = New System.Drawing.Point(0, 0)
        Me.txtShiwakeStacker.MaxLength = 100
        Me.txtShiwakeStacker.Name = "txtShiwakeStacker"
        Me.txtShiwakeStacker.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShiwakeStacker.Size = New System.Drawing.Size(60, 18)
        Me.txtShiwakeStacker.TabIndex = 0
        Me.txtShiwakeStacker.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtShiwakeStacker.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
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
        Me.lblSelectDenpyoNumber.TabIndex = 2
        Me.lblSelectDenpyoNumber.Text = "連番"
        '
        'ZaiFwSwShiwakeStackerTextEditor
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.txtShiwakeStacker)
        Me.Controls.Add(Me.lblSelectDenpyoNumber)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Name = "ZaiFwSwShiwakeStackerTextEditor"
        Me.Size = New System.Drawing.Size(60, 35)
        CType(Me.txtShiwakeStacker, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
