<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiSpIjyoRestoreShori
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents dgdIjyoRestore As Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents gpbSeigenJiko As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblSeigenJiko1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblSeigenJiko2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiSpIjyoRestoreShori))
        Dim CustomToolTipInfo1 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.dgdIjyoRestore = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
        Me.gpbSeigenJiko = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.lblSeigenJiko2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblSeigenJiko1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        CType(Me.dgdIjyoRestore, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbSeigenJiko, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSeigenJiko.SuspendLayout()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "開始"
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.FixGuideString = resources.GetString("uclBaseFixGuide.FixGuideString")
        Me.uclBaseFixGuide.UseConfirmArea = False
        '
        'dgdIjyoRestore
        '
        Me.dgdIjyoRestore.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdIjyoRestore.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdIjyoRestore.ColumnHeaders.Highlight = False
        Me.dgdIjyoRestore.CustomToolTipInfo = CustomToolTipInfo1
        Me.dgdIjyoRestore.Data = CType(resources.GetObject("dgdIjyoRestore.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdIjyoRestore.EditType = GrapeCity.Win.ElTabelle.EditType.OverWrite
        Me.dgdIjyoRestore.EnterMoveDirection = Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx.Direction.RightToLeft
        Me.dgdIjyoRestore.ExitOnArrows = True
        Me.dgdIjyoRestore.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.MultiRowSheetHelpKind.CellValue
        Me.dgdIjyoRestore.LastEnter = Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx.LastCellEnter.Next
        Me.dgdIjyoRestore.Location = New System.Drawing.Point(16, 48)
        Me.dgdIjyoRestore.MaxMRows = 1
        Me.dgdIjyoRestore.Name = "dgdIjyoRestore"
        Me.dgdIjyoRestore.RowFooters.MaxMFooters = 1
        Me.dgdIjyoRestore.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdIjyoRestore.RowHeaders.Highlight = False
        Me.dgdIjyoRestore.RowHeaders.MaxMHeaders = 1
        Me.dgdIjyoRestore.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdIjyoRestore.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.Rectangle
        Me.dgdIjyoRestore.Size = New System.Drawing.Size(626, 484)
        Me.dgdIjyoRestore.TabIndex = 0
        Me.dgdIjyoRestore.Text = "JalnorexMultiRowSheetEx1"
        Me.dgdIjyoRestore.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dgdIjyoRestore.ViewMode = GrapeCity.Win.ElTabelle.MViewMode.Table
        '
        'gpbSeigenJiko
        '
        Me.gpbSeigenJiko.Controls.Add(Me.lblSeigenJiko2)
        Me.gpbSeigenJiko.Controls.Add(Me.lblSeigenJiko1)
        Me.gpbSeigenJiko.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance4.ForeColor = System.Drawing.Color.Blue
        Me.gpbSeigenJiko.HeaderAppearance = Appearance4
        Me.gpbSeigenJiko.Location = New System.Drawing.Point(656, 56)
        Me.gpbSeigenJiko.Name = "gpbSeigenJiko"
        Me.gpbSeigenJiko.Size = New System.Drawing.Size(344, 160)
        Me.gpbSeigenJiko.TabIndex = 61
        '
        'lblSeigenJiko2
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblSeigenJiko2.Appearance = Appearance2
        Me.lblSeigenJiko2.Location = New System.Drawing.Point(8, 80)
        Me.lblSeigenJiko2.Name = "lblSeigenJiko2"
        Me.lblSeigenJiko2.Size = New System.Drawing.Size(328, 60)
        Me.lblSeigenJiko2.TabIndex = 1
        Me.lblSeigenJiko2.Text = "復旧処理を開始する前に、他の端末で本顧問先の処理をおこなっていないことを確認した上で、" & _
            "処理を開始してください。"
        '
        'lblSeigenJiko1
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblSeigenJiko1.Appearance = Appearance3
        Me.lblSeigenJiko1.Location = New System.Drawing.Point(8, 24)
        Me.lblSeigenJiko1.Name = "lblSeigenJiko1"
        Me.lblSeigenJiko1.Size = New System.Drawing.Size(328, 40)
        Me.lblSeigenJiko1.TabIndex = 0
        Me.lblSeigenJiko1.Text = "復旧処理中は他の端末から処理中の顧問先を処理することはできません。"
        '
        'frmZaiSpIjyoRestoreShori
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.gpbSeigenJiko)
        Me.Controls.Add(Me.dgdIjyoRestore)
        Me.Name = "frmZaiSpIjyoRestoreShori"
        Me.SubModeUseExclusionUserID = True
        Me.Text = "仕訳伝票異常終了復旧処理"
        Me.UseConfirmArea = False
        Me.UseExclusion = True
        Me.Controls.SetChildIndex(Me.dgdIjyoRestore, 0)
        Me.Controls.SetChildIndex(Me.gpbSeigenJiko, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        CType(Me.dgdIjyoRestore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbSeigenJiko, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSeigenJiko.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
