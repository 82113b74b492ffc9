<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ZaiSwShiwakeCheckListControl

    'UserControl は、コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiSwShiwakeCheckListControl))
        CType(Me.dgdShiwakeErrorList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgdNoDataMessage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblSerchPattern
        '
        Me.lblSerchPattern.Size = New System.Drawing.Size(984, 20)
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
        Me.dgdShiwakeErrorList.Size = New System.Drawing.Size(983, 43)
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
        Me.dgdNoDataMessage.ViewMode = GrapeCity.Win.ElTabelle.MViewMode.Page
        Me.dgdNoDataMessage.Visible = False
        '
        'ZaiSwShiwakeCheckListControl
        '
        Me.Name = "ZaiSwShiwakeCheckListControl"
        Me.Size = New System.Drawing.Size(983, 63)
        CType(Me.dgdShiwakeErrorList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgdNoDataMessage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
