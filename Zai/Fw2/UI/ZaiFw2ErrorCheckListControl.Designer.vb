Partial Class ZaiFw2ErrorCheckListControl
  Inherits Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUserControlBase

  'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    If disposing AndAlso components IsNot Nothing Then
      components.Dispose()
    End If
    MyBase.Dispose(disposing)
  End Sub

  'Windows フォーム デザイナで必要です。
  Private components As System.ComponentModel.IContainer

    Protected WithEvents lblSerchPattern As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Protected WithEvents dgdShiwakeErrorList As Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
    Protected WithEvents dgdNoDataMessage As Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx

  'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
  'Windows フォーム デザイナを使用して変更できます。  
  'コード エディタを使って変更しないでください。
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ZaiFw2ErrorCheckListControl))
        Me.lblSerchPattern = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.dgdShiwakeErrorList = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx()
        Me.dgdNoDataMessage = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx()
        CType(Me.dgdShiwakeErrorList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgdNoDataMessage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblSerchPattern
        '
        Appearance17.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblSerchPattern.Appearance = Appearance17
        Me.lblSerchPattern.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblSerchPattern.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSerchPattern.Location = New System.Drawing.Point(0, 0)
        Me.lblSerchPattern.Name = "lblSerchPattern"
        Me.lblSerchPattern.Size = New System.Drawing.Size(976, 20)
        Me.lblSerchPattern.TabIndex = 1
        Me.lblSerchPattern.Text = "<<SerchPattern>>"
        '
        'dgdShiwakeErrorList
        '
        Me.dgdShiwakeErrorList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdShiwakeErrorList.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdShiwakeErrorList.ColumnHeaders.Highlight = False
        Me.dgdShiwakeErrorList.Data = CType(resources.GetObject("dgdShiwakeErrorList.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdShiwakeErrorList.DisabledBackColor = System.Drawing.Color.Empty
        Me.dgdShiwakeErrorList.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.dgdShiwakeErrorList.EditType = GrapeCity.Win.ElTabelle.EditType.Horizontal
        Me.dgdShiwakeErrorList.ExitOnArrows = True
        Me.dgdShiwakeErrorList.Location = New System.Drawing.Point(0, 20)
        Me.dgdShiwakeErrorList.MaxMRows = 1
        Me.dgdShiwakeErrorList.Name = "dgdShiwakeErrorList"
        Me.dgdShiwakeErrorList.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdShiwakeErrorList.RowHeaders.Highlight = False
        Me.dgdShiwakeErrorList.RowHeaders.MaxMHeaders = 1
        Me.dgdShiwakeErrorList.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdShiwakeErrorList.ScrollBarStyle = GrapeCity.Win.ElTabelle.ScrollBarStyle.None
        Me.dgdShiwakeErrorList.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.None
        Me.dgdShiwakeErrorList.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.None
        Me.dgdShiwakeErrorList.Size = New System.Drawing.Size(975, 43)
        Me.dgdShiwakeErrorList.TabIndex = 2
        Me.dgdShiwakeErrorList.TabStop = False
        Me.dgdShiwakeErrorList.ViewMode = GrapeCity.Win.ElTabelle.MViewMode.Mark
        '
        'dgdNoDataMessage
        '
        Me.dgdNoDataMessage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdNoDataMessage.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdNoDataMessage.ColumnHeaders.Highlight = False
        Me.dgdNoDataMessage.Data = CType(resources.GetObject("dgdNoDataMessage.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdNoDataMessage.DisabledBackColor = System.Drawing.Color.Empty
        Me.dgdNoDataMessage.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.dgdNoDataMessage.EditType = GrapeCity.Win.ElTabelle.EditType.Horizontal
        Me.dgdNoDataMessage.ExitOnArrows = True
        Me.dgdNoDataMessage.Location = New System.Drawing.Point(0, 20)
        Me.dgdNoDataMessage.MaxMRows = 1
        Me.dgdNoDataMessage.Name = "dgdNoDataMessage"
        Me.dgdNoDataMessage.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdNoDataMessage.RowHeaders.Highlight = False
        Me.dgdNoDataMessage.RowHeaders.MaxMHeaders = 1
        Me.dgdNoDataMessage.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdNoDataMessage.ScrollBarStyle = GrapeCity.Win.ElTabelle.ScrollBarStyle.None
        Me.dgdNoDataMessage.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.None
        Me.dgdNoDataMessage.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.None
        Me.dgdNoDataMessage.Size = New System.Drawing.Size(976, 43)
        Me.dgdNoDataMessage.TabIndex = 3
        Me.dgdNoDataMessage.TabStop = False
        Me.dgdNoDataMessage.ViewMode = GrapeCity.Win.ElTabelle.MViewMode.Plane
        '
        'ZaiFw2ErrorCheckListControl
        '
        Me.Controls.Add(Me.lblSerchPattern)
        Me.Controls.Add(Me.dgdShiwakeErrorList)
        Me.Controls.Add(Me.dgdNoDataMessage)
        Me.Name = "ZaiFw2ErrorCheckListControl"
        Me.Size = New System.Drawing.Size(976, 63)
        CType(Me.dgdShiwakeErrorList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgdNoDataMessage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
