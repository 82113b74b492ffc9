Partial Public Class frmZaiMsHojoList
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナに必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents uclKamoku As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclKamokuCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents dgdHojoKamoku As Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents btnOK As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents btnCancel As Jalnorex.Ixvorio.Framework.UI.JalnorexButton

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiMsHojoList))
        Dim SheetToolTipDataCollection1 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection
        Me.uclKamoku = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclKamokuCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
        Me.btnOK = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton
        Me.btnCancel = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton
        Me.dgdHojoKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
        CType(Me.dgdHojoKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uclKamoku
        '
        Me.uclKamoku.Location = New System.Drawing.Point(16, 16)
        Me.uclKamoku.Name = "uclKamoku"
        Me.uclKamoku.Size = New System.Drawing.Size(88, 20)
        Me.uclKamoku.TabIndex = 2
        Me.uclKamoku.TabStop = False
        Me.uclKamoku.Text = "科目コード"
        '
        'uclKamokuCode
        '
        Me.uclKamokuCode.GuideData = Nothing
        Me.uclKamokuCode.IsUseHojoOnlyFlg = True
        Me.uclKamokuCode.Location = New System.Drawing.Point(112, 16)
        Me.uclKamokuCode.Modified = False
        Me.uclKamokuCode.Name = "uclKamokuCode"
        Me.uclKamokuCode.Size = New System.Drawing.Size(40, 20)
        Me.uclKamokuCode.TabIndex = 0
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnOK.ExecuteEnterClick = False
        Me.btnOK.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOK.Location = New System.Drawing.Point(70, 241)
        Me.btnOK.MoveShiftEnter = True
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 32)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "OK"
        Me.btnOK.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnCancel.ExecuteEnterClick = False
        Me.btnCancel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(166, 241)
        Me.btnCancel.MoveShiftEnter = True
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 32)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'dgdHojoKamoku
        '
        Me.dgdHojoKamoku.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdHojoKamoku.ColumnHeaders.Highlight = False
        Me.dgdHojoKamoku.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.dgdHojoKamoku.Data = CType(resources.GetObject("dgdHojoKamoku.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdHojoKamoku.EditType = GrapeCity.Win.ElTabelle.EditType.ComboBoxEdit
        Me.dgdHojoKamoku.ExitOnArrows = True
        Me.dgdHojoKamoku.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.MultiRowSheetHelpKind.[Sub]
        Me.dgdHojoKamoku.Location = New System.Drawing.Point(16, 48)
        Me.dgdHojoKamoku.MaxMRows = 1
        Me.dgdHojoKamoku.Name = "dgdHojoKamoku"
        Me.dgdHojoKamoku.RowFooters.MaxMFooters = 1
        Me.dgdHojoKamoku.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdHojoKamoku.RowHeaders.Highlight = False
        Me.dgdHojoKamoku.RowHeaders.MaxMHeaders = 1
        Me.dgdHojoKamoku.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdHojoKamoku.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.MRowOnly
        Me.dgdHojoKamoku.Size = New System.Drawing.Size(242, 184)
        Me.dgdHojoKamoku.TabIndex = 3
        Me.dgdHojoKamoku.TabStop = False
        Me.dgdHojoKamoku.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dgdHojoKamoku.ViewMode = GrapeCity.Win.ElTabelle.MViewMode.List
        '
        'frmZaiMsHojoList
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.AutoScroll = False
        Me.ClientSize = New System.Drawing.Size(274, 288)
        Me.Controls.Add(Me.dgdHojoKamoku)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.uclKamokuCode)
        Me.Controls.Add(Me.uclKamoku)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmZaiMsHojoList"
        Me.Text = "補助一覧"
        CType(Me.dgdHojoKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
