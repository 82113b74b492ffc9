Partial Class ZaiKcErrorCheckListControl
    Inherits Jalnorex.Ixvorio.Zai.Fw2.UI.ZaiFw2ErrorCheckListControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiKcErrorCheckListControl))
        CType(Me.dgdShiwakeErrorList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgdNoDataMessage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblSerchPattern
        '
        Me.lblSerchPattern.TabIndex = 0
        '
        'dgdShiwakeErrorList
        '
        Me.dgdShiwakeErrorList.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdShiwakeErrorList.ColumnHeaders.Highlight = False
        Me.dgdShiwakeErrorList.Data = CType(resources.GetObject("dgdShiwakeErrorList.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdShiwakeErrorList.KeepHighlighted = False
        Me.dgdShiwakeErrorList.RowFooters.MaxMFooters = 1
        Me.dgdShiwakeErrorList.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdShiwakeErrorList.RowHeaders.Highlight = False
        Me.dgdShiwakeErrorList.RowHeaders.MaxMHeaders = 1
        Me.dgdShiwakeErrorList.TabIndex = 1
        Me.dgdShiwakeErrorList.TabStop = True
        '
        'dgdNoDataMessage
        '
        Me.dgdNoDataMessage.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdNoDataMessage.ColumnHeaders.Highlight = False
        Me.dgdNoDataMessage.Data = CType(resources.GetObject("dgdNoDataMessage.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdNoDataMessage.KeepHighlighted = False
        Me.dgdNoDataMessage.RowFooters.MaxMFooters = 1
        Me.dgdNoDataMessage.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdNoDataMessage.RowHeaders.Highlight = False
        Me.dgdNoDataMessage.RowHeaders.MaxMHeaders = 1
        Me.dgdNoDataMessage.TabIndex = 2
        Me.dgdNoDataMessage.TabStop = True
        Me.dgdNoDataMessage.ViewMode = GrapeCity.Win.ElTabelle.MViewMode.DetailsView
        '
        'ZaiKcErrorCheckListControl
        '
        Me.Name = "ZaiKcErrorCheckListControl"
        CType(Me.dgdShiwakeErrorList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgdNoDataMessage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
