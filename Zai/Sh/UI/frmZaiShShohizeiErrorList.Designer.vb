Partial Class frmZaiShShohizeiErrorList
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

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
    Friend WithEvents pnlHeaderArea As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents dgdHeaderArea As Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents pnlErrorCheckArea As Framework.UI.JalnorexPanel
    Friend WithEvents btnCancel As Framework.UI.JalnorexButton
    Friend WithEvents btnOK As Framework.UI.JalnorexButton
    Friend WithEvents pnlBaseFixGuide As Framework.UI.JalnorexPanel
    Friend WithEvents uclBaseFixGuide As Framework.UI.JalnorexFixGuide
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmZaiShShohizeiErrorList))
        Me.pnlHeaderArea = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.dgdHeaderArea = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx()
        Me.pnlErrorCheckArea = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.btnCancel = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.btnOK = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.pnlBaseFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclBaseFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide()
        Me.pnlHeaderArea.SuspendLayout()
        CType(Me.dgdHeaderArea, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBaseFixGuide.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlHeaderArea
        '
        Me.pnlHeaderArea.Controls.Add(Me.dgdHeaderArea)
        Me.pnlHeaderArea.Location = New System.Drawing.Point(16, 16)
        Me.pnlHeaderArea.Name = "pnlHeaderArea"
        Me.pnlHeaderArea.Size = New System.Drawing.Size(994, 44)
        Me.pnlHeaderArea.TabIndex = 65
        '
        'dgdHeaderArea
        '
        Me.dgdHeaderArea.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top  _
                    Or System.Windows.Forms.AnchorStyles.Bottom)  _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdHeaderArea.ColumnHeaders.AllowResize = CType(0, GrapeCity.Win.ElTabelle.DirectionMode)
        Me.dgdHeaderArea.ColumnHeaders.Highlight = False
        Me.dgdHeaderArea.Data = CType(resources.GetObject("dgdHeaderArea.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdHeaderArea.DisabledBackColor = System.Drawing.Color.Empty
        Me.dgdHeaderArea.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.dgdHeaderArea.EditType = CType(2, GrapeCity.Win.ElTabelle.EditType)
        Me.dgdHeaderArea.ExitOnArrows = True
        Me.dgdHeaderArea.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.MultiRowSheetHelpKind.DictionaryHelp
        Me.dgdHeaderArea.Location = New System.Drawing.Point(0, 0)
        Me.dgdHeaderArea.MaxMRows = 1
        Me.dgdHeaderArea.Name = "dgdHeaderArea"
        Me.dgdHeaderArea.RowHeaders.AllowResize = CType(0, GrapeCity.Win.ElTabelle.DirectionMode)
        Me.dgdHeaderArea.RowHeaders.Highlight = False
        Me.dgdHeaderArea.RowHeaders.MaxMHeaders = 1
        Me.dgdHeaderArea.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdHeaderArea.ScrollBarStyle = CType(1, GrapeCity.Win.ElTabelle.ScrollBarStyle)
        Me.dgdHeaderArea.SelectableArea = CType(0, GrapeCity.Win.ElTabelle.SelectableArea)
        Me.dgdHeaderArea.SelectionType = CType(0, GrapeCity.Win.ElTabelle.SelectionType)
        Me.dgdHeaderArea.Size = New System.Drawing.Size(979, 44)
        Me.dgdHeaderArea.TabIndex = 62
        Me.dgdHeaderArea.TabStop = False
        Me.dgdHeaderArea.ViewMode = CType(4, GrapeCity.Win.ElTabelle.MViewMode)
        '
        'pnlErrorCheckArea
        '
        Me.pnlErrorCheckArea.AutoScroll = True
        Me.pnlErrorCheckArea.Location = New System.Drawing.Point(16, 60)
        Me.pnlErrorCheckArea.Name = "pnlErrorCheckArea"
        Me.pnlErrorCheckArea.Size = New System.Drawing.Size(994, 550)
        Me.pnlErrorCheckArea.TabIndex = 66
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ExecuteEnterClick = False
        Me.btnCancel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(913, 649)
        Me.btnCancel.MoveShiftEnter = True
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 32)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "ｷｬﾝｾﾙ"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.ExecuteEnterClick = False
        Me.btnOK.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOK.Location = New System.Drawing.Point(819, 649)
        Me.btnOK.MoveShiftEnter = True
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 32)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = "ＯＫ"
        '
        'pnlBaseFixGuide
        '
        Me.pnlBaseFixGuide.Controls.Add(Me.uclBaseFixGuide)
        Me.pnlBaseFixGuide.Location = New System.Drawing.Point(0, 614)
        Me.pnlBaseFixGuide.Name = "pnlBaseFixGuide"
        Me.pnlBaseFixGuide.Size = New System.Drawing.Size(810, 80)
        Me.pnlBaseFixGuide.TabIndex = 70
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.DockPadding.All = 1
        Me.uclBaseFixGuide.FixGuideString = ""
        Me.uclBaseFixGuide.Location = New System.Drawing.Point(0, 5)
        Me.uclBaseFixGuide.Name = "uclBaseFixGuide"
        Me.uclBaseFixGuide.Size = New System.Drawing.Size(810, 75)
        Me.uclBaseFixGuide.TabIndex = 0
        Me.uclBaseFixGuide.TabStop = False
        Me.uclBaseFixGuide.UseConfirmArea = False
        '
        'frmZaiShShohizeiErrorList
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlBaseFixGuide)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.pnlHeaderArea)
        Me.Controls.Add(Me.pnlErrorCheckArea)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmZaiShShohizeiErrorList"
        Me.Text = "消費税エラー仕訳一覧"
        Me.pnlHeaderArea.ResumeLayout(False)
        CType(Me.dgdHeaderArea, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBaseFixGuide.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
