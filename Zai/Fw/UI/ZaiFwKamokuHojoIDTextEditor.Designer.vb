<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZaiFwKamokuHojoIDTextEditor
    Inherits ZaiFwUserControlBase

    'UserControl1 はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblHaifun As Framework.UI.JalnorexLabel
    Friend WithEvents txtKamokuCode As ZaiFwKamokuIDTextEditor
    Friend WithEvents txtHojoKamokuCode As ZaiFwHojoIDTextEditor
    
    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.lblHaifun = New Framework.UI.JalnorexLabel
        Me.txtKamokuCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
        Me.txtHojoKamokuCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor
        Me.SuspendLayout()
        '
        'lblHaifun
        '
        Appearance28.TextHAlignAsString = "Center"
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblHaifun.Appearance = Appearance28
        Me.lblHaifun.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblHaifun.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHaifun.Location = New System.Drawing.Point(40, 0)
        Me.lblHaifun.Name = "lblHaifun"
        Me.lblHaifun.Size = New System.Drawing.Size(15, 20)
        Me.lblHaifun.TabIndex = 2
        Me.lblHaifun.Text = "-"
        '
        'txtKamokuCode
        '
        Me.txtKamokuCode.GuideData = Nothing
        Me.txtKamokuCode.Location = New System.Drawing.Point(0, 0)
        Me.txtKamokuCode.Modified = False
        Me.txtKamokuCode.Name = "txtKamokuCode"
        Me.txtKamokuCode.Size = New System.Drawing.Size(40, 20)
        Me.txtKamokuCode.TabIndex = 0
        '
        'txtHojoKamokuCode
        '
        Me.txtHojoKamokuCode.GuideData = Nothing
        Me.txtHojoKamokuCode.KamokuNaibuID = 0
        Me.txtHojoKamokuCode.Location = New System.Drawing.Point(55, 0)
        Me.txtHojoKamokuCode.Modified = False
        Me.txtHojoKamokuCode.Name = "txtHojoKamokuCode"
        Me.txtHojoKamokuCode.Size = New System.Drawing.Size(40, 20)
        Me.txtHojoKamokuCode.TabIndex = 1
        '
        'ZaiFwKamokuHojoIDTextEditor
        '
        Me.Controls.Add(Me.txtHojoKamokuCode)
        Me.Controls.Add(Me.txtKamokuCode)
        Me.Controls.Add(Me.lblHaifun)
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Name = "ZaiFwKamokuHojoIDTextEditor"
        Me.Size = New System.Drawing.Size(96, 20)
        Me.ResumeLayout(False)

    End Sub

End Class
