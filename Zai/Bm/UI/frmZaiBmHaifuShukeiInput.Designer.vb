<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmZaiBmHaifuShukeiInput
    Inherits Fw.UI.frmZaiFwFormBase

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

#Region "Windows フォーム デザイナーで必要です。"
    Protected WithEvents dgdBumonInfo As Framework.UI.JalnorexMultiRowSheetEx
    Protected WithEvents dgdBumonHaifuShukei As Framework.UI.JalnorexMultiRowSheetEx
    Protected WithEvents lblKyotsuhiBumon As Framework.UI.JalnorexLabel
    Protected WithEvents lblBumonHaifuShukei As Framework.UI.JalnorexLabel
    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim SheetToolTipDataCollection3 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiBmHaifuShukeiInput))
        Dim SheetToolTipDataCollection4 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.dgdBumonInfo = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx()
        Me.dgdBumonHaifuShukei = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx()
        Me.lblKyotsuhiBumon = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblBumonHaifuShukei = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        CType(Me.dgdBumonInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgdBumonHaifuShukei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.F9KeyText = "出力指示"
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後退"
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.MoveShiftEnter = False
        Me.btnBaseAffirmation.TabIndex = 2
        '
        'dgdBumonInfo
        '
        Me.dgdBumonInfo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdBumonInfo.ColumnHeaders.AllowResize = CType(0, GrapeCity.Win.ElTabelle.DirectionMode)
        Me.dgdBumonInfo.ColumnHeaders.Highlight = False
        SheetToolTipDataCollection3.Add(CType(resources.GetObject("resource.Add"), Jalnorex.Ixvorio.Framework.Data.SheetToolTipData))
        Me.dgdBumonInfo.CustomToolTipInfo = SheetToolTipDataCollection3
        Me.dgdBumonInfo.Data = CType(resources.GetObject("dgdBumonInfo.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdBumonInfo.EditType = CType(1, GrapeCity.Win.ElTabelle.EditType)
        Me.dgdBumonInfo.ExitOnArrows = True
        Me.dgdBumonInfo.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.MultiRowSheetHelpKind.Type5
        Me.dgdBumonInfo.KeepHighlighted = False
        Me.dgdBumonInfo.Location = New System.Drawing.Point(144, 72)
        Me.dgdBumonInfo.MaxMRows = 22
        Me.dgdBumonInfo.Name = "dgdBumonInfo"
        Me.dgdBumonInfo.RowFooters.MaxMFooters = 22
        Me.dgdBumonInfo.RowHeaders.AllowResize = CType(0, GrapeCity.Win.ElTabelle.DirectionMode)
        Me.dgdBumonInfo.RowHeaders.Highlight = False
        Me.dgdBumonInfo.RowHeaders.MaxMHeaders = 22
        Me.dgdBumonInfo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdBumonInfo.SelectableArea = CType(0, GrapeCity.Win.ElTabelle.SelectableArea)
        Me.dgdBumonInfo.SelectionType = CType(0, GrapeCity.Win.ElTabelle.SelectionType)
        Me.dgdBumonInfo.Size = New System.Drawing.Size(374, 464)
        Me.dgdBumonInfo.TabIndex = 0
        Me.dgdBumonInfo.Text = "JalnorexMultiRowSheetEx1"
        Me.dgdBumonInfo.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'dgdBumonHaifuShukei
        '
        Me.dgdBumonHaifuShukei.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdBumonHaifuShukei.ColumnHeaders.AllowResize = CType(0, GrapeCity.Win.ElTabelle.DirectionMode)
        Me.dgdBumonHaifuShukei.ColumnHeaders.Highlight = False
        SheetToolTipDataCollection4.Add(CType(resources.GetObject("resource.Add1"), Jalnorex.Ixvorio.Framework.Data.SheetToolTipData))
        Me.dgdBumonHaifuShukei.CustomToolTipInfo = SheetToolTipDataCollection4
        Me.dgdBumonHaifuShukei.Data = CType(resources.GetObject("dgdBumonHaifuShukei.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdBumonHaifuShukei.EditType = CType(2, GrapeCity.Win.ElTabelle.EditType)
        Me.dgdBumonHaifuShukei.ExitOnArrows = True
        Me.dgdBumonHaifuShukei.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.MultiRowSheetHelpKind.Type5
        Me.dgdBumonHaifuShukei.KeepHighlighted = False
        Me.dgdBumonHaifuShukei.Location = New System.Drawing.Point(592, 72)
        Me.dgdBumonHaifuShukei.MaxMRows = 1
        Me.dgdBumonHaifuShukei.Name = "dgdBumonHaifuShukei"
        Me.dgdBumonHaifuShukei.RowFooters.MaxMFooters = 1
        Me.dgdBumonHaifuShukei.RowHeaders.AllowResize = CType(0, GrapeCity.Win.ElTabelle.DirectionMode)
        Me.dgdBumonHaifuShukei.RowHeaders.Highlight = False
        Me.dgdBumonHaifuShukei.RowHeaders.MaxMHeaders = 1
        Me.dgdBumonHaifuShukei.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdBumonHaifuShukei.SelectableArea = CType(0, GrapeCity.Win.ElTabelle.SelectableArea)
        Me.dgdBumonHaifuShukei.SelectionType = CType(0, GrapeCity.Win.ElTabelle.SelectionType)
        Me.dgdBumonHaifuShukei.Size = New System.Drawing.Size(229, 464)
        Me.dgdBumonHaifuShukei.TabIndex = 1
        Me.dgdBumonHaifuShukei.TabStop = False
        Me.dgdBumonHaifuShukei.Text = "JalnorexMultiRowSheetEx1"
        Me.dgdBumonHaifuShukei.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dgdBumonHaifuShukei.ViewMode = CType(4, GrapeCity.Win.ElTabelle.MViewMode)
        Me.dgdBumonHaifuShukei.VScrollCount = 1
        '
        'lblKyotsuhiBumon
        '
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblKyotsuhiBumon.Appearance = Appearance8
        Me.lblKyotsuhiBumon.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyotsuhiBumon.Location = New System.Drawing.Point(144, 48)
        Me.lblKyotsuhiBumon.Name = "lblKyotsuhiBumon"
        Me.lblKyotsuhiBumon.Size = New System.Drawing.Size(120, 20)
        Me.lblKyotsuhiBumon.TabIndex = 8
        '
        'lblBumonHaifuShukei
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblBumonHaifuShukei.Appearance = Appearance7
        Me.lblBumonHaifuShukei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBumonHaifuShukei.Location = New System.Drawing.Point(592, 48)
        Me.lblBumonHaifuShukei.Name = "lblBumonHaifuShukei"
        Me.lblBumonHaifuShukei.Size = New System.Drawing.Size(88, 20)
        Me.lblBumonHaifuShukei.TabIndex = 9
        '
        'frmZaiBmHaifuShukeiInput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.dgdBumonInfo)
        Me.Controls.Add(Me.dgdBumonHaifuShukei)
        Me.Controls.Add(Me.lblBumonHaifuShukei)
        Me.Controls.Add(Me.lblKyotsuhiBumon)
        Me.Name = "frmZaiBmHaifuShukeiInput"
        Me.Text = ""
        Me.UseExclusion = True
        Me.UsePastNoEdit = True
        Me.Controls.SetChildIndex(Me.lblKyotsuhiBumon, 0)
        Me.Controls.SetChildIndex(Me.lblBumonHaifuShukei, 0)
        Me.Controls.SetChildIndex(Me.dgdBumonHaifuShukei, 0)
        Me.Controls.SetChildIndex(Me.dgdBumonInfo, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        CType(Me.dgdBumonInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgdBumonHaifuShukei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
