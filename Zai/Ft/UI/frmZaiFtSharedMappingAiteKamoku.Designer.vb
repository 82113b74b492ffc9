<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiFtSharedMappingAiteKamoku
#Region "Windows フォーム デザイナで必要です。"
    Inherits frmZaiFtSharedMappingBase
#End Region

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiFtSharedMappingAiteKamoku))
        Me.pnlCategory = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblTradeNameConditions = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblTradeName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblTrade = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblAiteKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlCategory2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblPayments = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.cboPayments = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        CType(Me.dgdMapping, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCategory.SuspendLayout()
        Me.pnlCategory2.SuspendLayout()
        CType(Me.cboPayments, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgdMapping
        '
        Me.dgdMapping.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdMapping.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdMapping.ColumnHeaders.Highlight = False
        Me.dgdMapping.Data = CType(resources.GetObject("dgdMapping.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdMapping.Location = New System.Drawing.Point(83, 136)
        Me.dgdMapping.MinimumSize = New System.Drawing.Size(760, 160)
        Me.dgdMapping.RowFooters.MaxMFooters = 1
        Me.dgdMapping.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdMapping.RowHeaders.Highlight = False
        Me.dgdMapping.RowHeaders.MaxMHeaders = 1
        Me.dgdMapping.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.Block
        Me.dgdMapping.Size = New System.Drawing.Size(879, 419)
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.FixGuideString = resources.GetString("uclBaseFixGuide.FixGuideString")
        '
        'pnlCategory
        '
        Me.pnlCategory.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlCategory.Controls.Add(Me.lblTradeNameConditions)
        Me.pnlCategory.Controls.Add(Me.lblTradeName)
        Me.pnlCategory.Controls.Add(Me.lblTrade)
        Me.pnlCategory.Location = New System.Drawing.Point(48, 61)
        Me.pnlCategory.Name = "pnlCategory"
        Me.pnlCategory.Size = New System.Drawing.Size(950, 45)
        Me.pnlCategory.TabIndex = 63
        '
        'lblTradeNameConditions
        '
        Me.lblTradeNameConditions.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        appearance1.TextVAlignAsString = "Middle"
        Me.lblTradeNameConditions.Appearance = appearance1
        Me.lblTradeNameConditions.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTradeNameConditions.Location = New System.Drawing.Point(111, 23)
        Me.lblTradeNameConditions.Name = "lblTradeNameConditions"
        Me.lblTradeNameConditions.Size = New System.Drawing.Size(836, 20)
        Me.lblTradeNameConditions.TabIndex = 6
        Me.lblTradeNameConditions.Text = "取引先名称条件"
        '
        'lblTradeName
        '
        Me.lblTradeName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        appearance2.TextVAlignAsString = "Middle"
        Me.lblTradeName.Appearance = appearance2
        Me.lblTradeName.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTradeName.Location = New System.Drawing.Point(111, 2)
        Me.lblTradeName.Name = "lblTradeName"
        Me.lblTradeName.Size = New System.Drawing.Size(836, 20)
        Me.lblTradeName.TabIndex = 5
        Me.lblTradeName.Text = "取引先名称"
        '
        'lblTrade
        '
        appearance3.TextHAlignAsString = "Right"
        appearance3.TextVAlignAsString = "Middle"
        Me.lblTrade.Appearance = appearance3
        Me.lblTrade.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTrade.Location = New System.Drawing.Point(4, 2)
        Me.lblTrade.Name = "lblTrade"
        Me.lblTrade.Size = New System.Drawing.Size(106, 20)
        Me.lblTrade.TabIndex = 0
        Me.lblTrade.Text = "取引先名称："
        '
        'lblAiteKamoku
        '
        appearance4.TextVAlignAsString = "Middle"
        Me.lblAiteKamoku.Appearance = appearance4
        Me.lblAiteKamoku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAiteKamoku.Location = New System.Drawing.Point(24, 42)
        Me.lblAiteKamoku.Name = "lblAiteKamoku"
        Me.lblAiteKamoku.Size = New System.Drawing.Size(148, 20)
        Me.lblAiteKamoku.TabIndex = 62
        Me.lblAiteKamoku.Text = "【相手科目マッピング】"
        '
        'pnlCategory2
        '
        Me.pnlCategory2.Controls.Add(Me.lblPayments)
        Me.pnlCategory2.Controls.Add(Me.cboPayments)
        Me.pnlCategory2.Location = New System.Drawing.Point(83, 108)
        Me.pnlCategory2.Name = "pnlCategory2"
        Me.pnlCategory2.Size = New System.Drawing.Size(348, 26)
        Me.pnlCategory2.TabIndex = 132
        '
        'lblPayments
        '
        Me.lblPayments.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPayments.Location = New System.Drawing.Point(1, 1)
        Me.lblPayments.Name = "lblPayments"
        Me.lblPayments.Size = New System.Drawing.Size(113, 24)
        Me.lblPayments.TabIndex = 11
        Me.lblPayments.TabStop = False
        Me.lblPayments.Text = "支払方法"
        '
        'cboPayments
        '
        Me.cboPayments.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPayments.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboPayments.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboPayments.Location = New System.Drawing.Point(119, 2)
        Me.cboPayments.MaxDropDownItems = 15
        Me.cboPayments.Name = "cboPayments"
        Me.cboPayments.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboPayments.Size = New System.Drawing.Size(212, 20)
        Me.cboPayments.TabIndex = 0
        Me.cboPayments.Value = ""
        '
        'frmZaiFtSharedMappingAiteKamoku
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlCategory2)
        Me.Controls.Add(Me.pnlCategory)
        Me.Controls.Add(Me.lblAiteKamoku)
        Me.Name = "frmZaiFtSharedMappingAiteKamoku"
        Me.Controls.SetChildIndex(Me.lblAiteKamoku, 0)
        Me.Controls.SetChildIndex(Me.pnlCategory, 0)
        Me.Controls.SetChildIndex(Me.dgdMapping, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.pnlCategory2, 0)
        CType(Me.dgdMapping, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCategory.ResumeLayout(False)
        Me.pnlCategory2.ResumeLayout(False)
        CType(Me.cboPayments, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlCategory As Framework.UI.JalnorexPanel
    Friend WithEvents lblTradeNameConditions As Framework.UI.JalnorexLabel
    Friend WithEvents lblTradeName As Framework.UI.JalnorexLabel
    Friend WithEvents lblTrade As Framework.UI.JalnorexLabel
    Friend WithEvents lblAiteKamoku As Framework.UI.JalnorexLabel
    Friend WithEvents pnlCategory2 As Framework.UI.JalnorexPanel
    Friend WithEvents lblPayments As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents cboPayments As Framework.UI.JalnorexComboEditor
End Class
