Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Partial Class frmZaiKcShohizeiKeisanShiire
    Inherits Jalnorex.Ixvorio.Zai.Kc.UI.frmZaiKcShohizeiKeisanUchiwakehyoUserControlBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim SheetToolTipDataCollection4 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiKcShohizeiKeisanShiire))
        Dim SheetToolTipDataCollection3 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection()
        Me.dgdKazeiList = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtKazeiList = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx()
        Me.dgdGokeiList = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtGokeiList = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx()
        Me.dgdKazeiList.SuspendLayout()
        CType(Me.shtKazeiList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdGokeiList.SuspendLayout()
        CType(Me.shtGokeiList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgdKazeiList
        '
        Me.dgdKazeiList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgdKazeiList.Controls.Add(Me.shtKazeiList)
        Me.dgdKazeiList.Location = New System.Drawing.Point(0, 8)
        Me.dgdKazeiList.Name = "dgdKazeiList"
        Me.dgdKazeiList.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdKazeiList.ShowTabs = False
        Me.dgdKazeiList.Size = New System.Drawing.Size(999, 384)
        Me.dgdKazeiList.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdKazeiList.TabIndex = 3
        '
        'shtKazeiList
        '
        Me.shtKazeiList.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtKazeiList.CustomToolTipInfo = SheetToolTipDataCollection4
        Me.shtKazeiList.Data = CType(resources.GetObject("shtKazeiList.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtKazeiList.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.SheetHelpKind.Search
        Me.shtKazeiList.HoldBackColor = System.Drawing.Color.Empty
        Me.shtKazeiList.HoldForeColor = System.Drawing.Color.Empty
        Me.shtKazeiList.Location = New System.Drawing.Point(2, 2)
        Me.shtKazeiList.Name = "shtKazeiList"
        Me.shtKazeiList.Size = New System.Drawing.Size(978, 380)
        Me.shtKazeiList.TabIndex = 1
        Me.shtKazeiList.ToolTipDisplayPositionLowerRate = 0D
        '
        'dgdGokeiList
        '
        Me.dgdGokeiList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgdGokeiList.Controls.Add(Me.shtGokeiList)
        Me.dgdGokeiList.Location = New System.Drawing.Point(0, 392)
        Me.dgdGokeiList.Name = "dgdGokeiList"
        Me.dgdGokeiList.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dgdGokeiList.ShowTabs = False
        Me.dgdGokeiList.Size = New System.Drawing.Size(982, 81)
        Me.dgdGokeiList.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdGokeiList.TabIndex = 4
        '
        'shtGokeiList
        '
        Me.shtGokeiList.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtGokeiList.CustomToolTipInfo = SheetToolTipDataCollection3
        Me.shtGokeiList.Data = CType(resources.GetObject("shtGokeiList.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtGokeiList.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.SheetHelpKind.Search
        Me.shtGokeiList.HoldBackColor = System.Drawing.Color.Empty
        Me.shtGokeiList.HoldForeColor = System.Drawing.Color.Empty
        Me.shtGokeiList.Location = New System.Drawing.Point(2, 2)
        Me.shtGokeiList.Name = "shtGokeiList"
        Me.shtGokeiList.Size = New System.Drawing.Size(978, 60)
        Me.shtGokeiList.TabIndex = 1
        Me.shtGokeiList.TabStop = False
        Me.shtGokeiList.ToolTipDisplayPositionLowerRate = 0D
        '
        'frmZaiKcShohizeiKeisanShiire
        '
        Me.Controls.Add(Me.dgdGokeiList)
        Me.Controls.Add(Me.dgdKazeiList)
        Me.Name = "frmZaiKcShohizeiKeisanShiire"
        Me.Size = New System.Drawing.Size(1000, 480)
        Me.dgdKazeiList.ResumeLayout(False)
        CType(Me.shtKazeiList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdGokeiList.ResumeLayout(False)
        CType(Me.shtGokeiList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
