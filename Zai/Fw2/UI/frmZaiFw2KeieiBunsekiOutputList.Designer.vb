Partial Class frmZaiFw2KeieiBunsekiOutputList
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

    'フォームを初期化するためコード
    Public Sub New()
        MyBase.New()

        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents uclFixGuide As Framework.UI.JalnorexFixGuide
    Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
    Friend WithEvents shtKeieiBunsekiOutputList As Framework.UI.JalnorexSheetEx
    Friend WithEvents dgdKeieiBunsekiOutputList As GrapeCity.Win.ElTabelle.WorkBook

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiFw2KeieiBunsekiOutputList))
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide()
        Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.dgdKeieiBunsekiOutputList = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtKeieiBunsekiOutputList = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx()
        Me.dgdKeieiBunsekiOutputList.SuspendLayout()
        CType(Me.shtKeieiBunsekiOutputList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.Location = New System.Drawing.Point(736, 529)
        Me.btnAffirmation.MoveShiftEnter = True
        Me.btnAffirmation.Name = "btnAffirmation"
        Me.btnAffirmation.TabIndex = 1
        '
        'uclFixGuide
        '
        Me.uclFixGuide.DockPadding.All = 1
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 520)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 66
        Me.uclFixGuide.TabStop = False
        '
        'lblTitle
        '
        appearance1.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblTitle.Appearance = appearance1
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(272, 20)
        Me.lblTitle.TabIndex = 67
        Me.lblTitle.Text = "経営分析資料出力帳表一覧"
        '
        'dgdKeieiBunsekiOutputList
        '
        Me.dgdKeieiBunsekiOutputList.Controls.Add(Me.shtKeieiBunsekiOutputList)
        Me.dgdKeieiBunsekiOutputList.KeepHighlighted = False
        Me.dgdKeieiBunsekiOutputList.Location = New System.Drawing.Point(24, 32)
        Me.dgdKeieiBunsekiOutputList.Name = "dgdKeieiBunsekiOutputList"
        Me.dgdKeieiBunsekiOutputList.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdKeieiBunsekiOutputList.ScrollBarStyle = GrapeCity.Win.ElTabelle.ScrollBarStyle.FlatScrollBar
        Me.dgdKeieiBunsekiOutputList.ShowTabs = False
        Me.dgdKeieiBunsekiOutputList.Size = New System.Drawing.Size(438, 364)
        Me.dgdKeieiBunsekiOutputList.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdKeieiBunsekiOutputList.TabIndex = 0
        '
        'shtKeieiBunsekiOutputList
        '
        Me.shtKeieiBunsekiOutputList.CellsStyle = GrapeCity.Win.ElTabelle.VisualStyle.Office2010
        Me.shtKeieiBunsekiOutputList.Data = CType(resources.GetObject("shtKeieiBunsekiOutputList.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtKeieiBunsekiOutputList.DisabledBackColor = System.Drawing.Color.Empty
        Me.shtKeieiBunsekiOutputList.ExitOnArrows = True
        Me.shtKeieiBunsekiOutputList.HelpKind = Framework.Data.FwkConst.SheetHelpKind.Hold
        Me.shtKeieiBunsekiOutputList.HoldBackColor = System.Drawing.Color.Empty
        Me.shtKeieiBunsekiOutputList.HoldForeColor = System.Drawing.Color.Empty
        Me.shtKeieiBunsekiOutputList.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.shtKeieiBunsekiOutputList.Location = New System.Drawing.Point(2, 2)
        Me.shtKeieiBunsekiOutputList.MaxColumns = 2
        Me.shtKeieiBunsekiOutputList.MaxRows = 17
        Me.shtKeieiBunsekiOutputList.Name = "shtKeieiBunsekiOutputList"
        Me.shtKeieiBunsekiOutputList.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.UnLockedAreaOnly
        Me.shtKeieiBunsekiOutputList.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.Single
        Me.shtKeieiBunsekiOutputList.Size = New System.Drawing.Size(434, 360)
        Me.shtKeieiBunsekiOutputList.TabIndex = 0
        Me.shtKeieiBunsekiOutputList.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'frmZaiFw2KeieiBunsekiOutputList
        '
        Me.Controls.Add(Me.dgdKeieiBunsekiOutputList)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmZaiFw2KeieiBunsekiOutputList"
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.dgdKeieiBunsekiOutputList, 0)
        Me.dgdKeieiBunsekiOutputList.ResumeLayout(False)
        CType(Me.shtKeieiBunsekiOutputList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
