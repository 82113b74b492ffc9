<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZaiFw2ShoriSettei
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUserControlBase

    'コンポーネント デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'Form は、コンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents lblShoriSettei As Framework.UI.JalnorexLabel

    'メモ: 以下のプロシージャはコンポーネント デザイナーで必要です。
    'コンポーネント デザイナーを使用して変更できます。
    'コードエディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim NormalAppearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.lblShoriSettei = New Framework.UI.JalnorexLabel
        Me.SuspendLayout()
        '
        'lblShoriSettei
        '
        NormalAppearance1.TextHAlignAsString = "Center"
        NormalAppearance1.TextVAlignAsString = "Middle"
        Me.lblShoriSettei.Appearance = NormalAppearance1
        Me.lblShoriSettei.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblShoriSettei.Location = New System.Drawing.Point(0, 0)
        Me.lblShoriSettei.Name = "lblShoriSettei"
        Me.lblShoriSettei.Size = New System.Drawing.Size(120, 24)
        Me.lblShoriSettei.TabIndex = 0
        Me.lblShoriSettei.Text = "　　　　　　　"
        '
        'ZaiFw2ShoriSettei
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.Controls.Add(Me.lblShoriSettei)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Name = "ZaiFw2ShoriSettei"
        Me.Size = New System.Drawing.Size(120, 24)
        Me.ResumeLayout(False)

    End Sub

End Class
