Partial Class ZaiFwShiwakeFilterControl
  Inherits ZaiFwUserControlBase

  'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    If disposing AndAlso components IsNot Nothing Then
      components.Dispose()
    End If
    MyBase.Dispose(disposing)
  End Sub

  Friend WithEvents btnFilter As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
  Friend WithEvents lblFilterName As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

  'Windows フォーム デザイナーで必要です。
  Private components As System.ComponentModel.IContainer

  'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
  'Windows フォーム デザイナーを使用して変更できます。  
  'コード エディターを使って変更しないでください。
  <System.Diagnostics.DebuggerStepThrough()>
  Private Sub InitializeComponent()
    Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Me.btnFilter = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
    Me.lblFilterName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
    Me.SuspendLayout()
    '
    'btnFilter
    '
    Me.btnFilter.AcceptsFocus = False
    Appearance13.ImageVAlign = Infragistics.Win.VAlign.Middle
    Appearance13.TextVAlignAsString = "Top"
    Me.btnFilter.Appearance = Appearance13
    Me.btnFilter.BackColorInternal = System.Drawing.SystemColors.ControlLight
    Me.btnFilter.Dock = System.Windows.Forms.DockStyle.Right
    Me.btnFilter.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.btnFilter.Location = New System.Drawing.Point(43, 0)
    Me.btnFilter.Margin = New System.Windows.Forms.Padding(0)
    Me.btnFilter.Name = "btnFilter"
    Me.btnFilter.Size = New System.Drawing.Size(26, 20)
    Me.btnFilter.TabIndex = 0
    Me.btnFilter.TabStop = False
    Me.btnFilter.Text = "▽"
    Me.btnFilter.UseHotTracking = Infragistics.Win.DefaultableBoolean.True
    '
    'lblFilterName
    '
    Appearance14.BackColor = System.Drawing.Color.LightBlue
    Appearance14.TextHAlignAsString = "Center"
    Appearance14.TextVAlignAsString = "Middle"
    Me.lblFilterName.Appearance = Appearance14
    Me.lblFilterName.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
    Me.lblFilterName.Dock = System.Windows.Forms.DockStyle.Fill
    Me.lblFilterName.Location = New System.Drawing.Point(0, 0)
    Me.lblFilterName.Margin = New System.Windows.Forms.Padding(0)
    Me.lblFilterName.Name = "lblFilterName"
    Me.lblFilterName.Size = New System.Drawing.Size(43, 20)
    Me.lblFilterName.TabIndex = 1
    Me.lblFilterName.Text = "科目"
    '
    'ZaiFwShiwakeFilterControl
    '
    Me.BackColor = System.Drawing.SystemColors.Window
    Me.Controls.Add(Me.lblFilterName)
    Me.Controls.Add(Me.btnFilter)
    Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Name = "ZaiFwShiwakeFilterControl"
    Me.Size = New System.Drawing.Size(69, 20)
    Me.ResumeLayout(False)

  End Sub
End Class
