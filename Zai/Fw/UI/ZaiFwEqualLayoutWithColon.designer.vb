Imports Jalnorex.Ixvorio.Framework.UI

Partial Class ZaiFwEqualLayoutWithColon
    Inherits ZaiFwUserControlBase

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents lblColon As JalnorexLabel
    Friend WithEvents lblKinto As JalnorexLabel

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblKinto = New JalnorexLabel()
        Me.lblColon = New JalnorexLabel()
        Me.SuspendLayout()
        '
        'lblKinto
        '
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblKinto.Appearance = Appearance24
        Me.lblKinto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblKinto.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKinto.JustifyFull = True
        Me.lblKinto.Location = New System.Drawing.Point(0, 0)
        Me.lblKinto.Name = "lblKinto"
        Me.lblKinto.Size = New System.Drawing.Size(133, 20)
        Me.lblKinto.TabIndex = 0
        '
        'lblColon
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblColon.Appearance = Appearance1
        Me.lblColon.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblColon.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblColon.Location = New System.Drawing.Point(133, 0)
        Me.lblColon.Name = "lblColon"
        Me.lblColon.Size = New System.Drawing.Size(7, 20)
        Me.lblColon.TabIndex = 1
        Me.lblColon.Text = "："
        '
        'ZaiFwEqualLayoutWithColon
        '
        Me.Controls.Add(Me.lblKinto)
        Me.Controls.Add(Me.lblColon)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "ZaiFwEqualLayoutWithColon"
        Me.Size = New System.Drawing.Size(140, 20)
        Me.ResumeLayout(False)

    End Sub

End Class
