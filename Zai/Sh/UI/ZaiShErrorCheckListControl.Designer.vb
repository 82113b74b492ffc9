<Global.System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Naming", "CA1726")> _
Partial Class ZaiShErrorCheckListControl
    Inherits Jalnorex.Ixvorio.Zai.Fw2.UI.ZaiFw2ErrorCheckListControl

    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiShErrorCheckListControl))
        CType(Me.dgdShiwakeErrorList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgdNoDataMessage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgdShiwakeErrorList
        '
        Me.dgdShiwakeErrorList.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdShiwakeErrorList.ColumnHeaders.Highlight = False
        Me.dgdShiwakeErrorList.Data = CType(resources.GetObject("dgdShiwakeErrorList.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdShiwakeErrorList.RowFooters.MaxMFooters = 1
        Me.dgdShiwakeErrorList.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdShiwakeErrorList.RowHeaders.Highlight = False
        Me.dgdShiwakeErrorList.RowHeaders.MaxMHeaders = 1
        '
        'dgdNoDataMessage
        '
        Me.dgdNoDataMessage.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdNoDataMessage.ColumnHeaders.Highlight = False
        Me.dgdNoDataMessage.Data = CType(resources.GetObject("dgdNoDataMessage.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdNoDataMessage.ProcessTabKey = False
        Me.dgdNoDataMessage.RowFooters.MaxMFooters = 1
        Me.dgdNoDataMessage.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdNoDataMessage.RowHeaders.Highlight = False
        Me.dgdNoDataMessage.RowHeaders.MaxMHeaders = 1
        '
        'ZaiShErrorCheckListControl
        '
        Me.Name = "ZaiShErrorCheckListControl"
        CType(Me.dgdShiwakeErrorList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgdNoDataMessage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
