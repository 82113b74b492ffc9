Partial Class frmZaiSpKaikeiDataChushutsu
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            hyodaiList = Nothing
            selectList = Nothing
            outputType = Nothing
            folderpath = Nothing
            If Not initData Is Nothing Then
                initData.Dispose()
            End If
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    '開発プロセスで必要です。
    Private components As System.ComponentModel.IContainer

    '注意: 以下のプロシージャは開発プロセスで必要です。
    'Windowsフォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Private WithEvents lblHyodai As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Private WithEvents dgdHyodai As Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
    Private WithEvents dgdHyodaiResult As Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
    Private WithEvents btnTsuika As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Private WithEvents btnDelete As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Private WithEvents lblMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Private WithEvents picHyodai As Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox
    Private WithEvents btnAllDelete As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Private WithEvents optOutputHoho0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Private WithEvents optOutputHoho1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents lblSelectNaiyo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Private WithEvents uclOutputHoho As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents uclExportMonthTitle As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents uclExportMonth As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim SheetToolTipDataCollection1 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiSpKaikeiDataChushutsu))
        Dim SheetToolTipDataCollection2 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection
        Me.lblHyodai = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.dgdHyodai = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
        Me.dgdHyodaiResult = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
        Me.btnTsuika = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton
        Me.btnAllDelete = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton
        Me.btnDelete = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton
        Me.uclOutputHoho = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclExportMonthTitle = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.optOutputHoho0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optOutputHoho1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.lblMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.uclExportMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
        Me.picHyodai = New Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox
        Me.lblSelectNaiyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        CType(Me.dgdHyodai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgdHyodaiResult, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'staBaseStatusBar
        '
        Me.staBaseStatusBar.Location = New System.Drawing.Point(0, 673)
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "開始"
        Me.uclBaseFunction.Location = New System.Drawing.Point(0, 635)
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後退"
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.Location = New System.Drawing.Point(910, 579)
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.Location = New System.Drawing.Point(0, 560)
        Me.uclBaseFixGuide.UseConfirmArea = False
        '
        'lblHyodai
        '
        Me.lblHyodai.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHyodai.Location = New System.Drawing.Point(16, 48)
        Me.lblHyodai.Name = "lblHyodai"
        Me.lblHyodai.Size = New System.Drawing.Size(100, 16)
        Me.lblHyodai.TabIndex = 61
        Me.lblHyodai.Text = "表題一覧"
        '
        'dgdHyodai
        '
        Me.dgdHyodai.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdHyodai.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdHyodai.ColumnHeaders.Highlight = False
        Me.dgdHyodai.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.dgdHyodai.Data = CType(resources.GetObject("dgdHyodai.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdHyodai.EditType = GrapeCity.Win.ElTabelle.EditType.ReadOnly
        Me.dgdHyodai.ExitOnArrows = True
        Me.dgdHyodai.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.MultiRowSheetHelpKind.Normal
        Me.dgdHyodai.Location = New System.Drawing.Point(16, 72)
        Me.dgdHyodai.MaxMRows = 5
        Me.dgdHyodai.Name = "dgdHyodai"
        Me.dgdHyodai.RowFooters.MaxMFooters = 5
        Me.dgdHyodai.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdHyodai.RowHeaders.Highlight = False
        Me.dgdHyodai.RowHeaders.MaxMHeaders = 5
        Me.dgdHyodai.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdHyodai.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.CellsWithRowHeader
        Me.dgdHyodai.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.Single
        Me.dgdHyodai.Size = New System.Drawing.Size(555, 424)
        Me.dgdHyodai.TabIndex = 1
        Me.dgdHyodai.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dgdHyodai.ViewMode = GrapeCity.Win.ElTabelle.MViewMode.Row
        '
        'dgdHyodaiResult
        '
        Me.dgdHyodaiResult.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdHyodaiResult.ColumnHeaders.Highlight = False
        Me.dgdHyodaiResult.CustomToolTipInfo = SheetToolTipDataCollection2
        Me.dgdHyodaiResult.Data = CType(resources.GetObject("dgdHyodaiResult.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdHyodaiResult.EditType = GrapeCity.Win.ElTabelle.EditType.ReadOnly
        Me.dgdHyodaiResult.ExitOnArrows = True
        Me.dgdHyodaiResult.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.MultiRowSheetHelpKind.Normal
        Me.dgdHyodaiResult.Location = New System.Drawing.Point(712, 224)
        Me.dgdHyodaiResult.MaxMRows = 5
        Me.dgdHyodaiResult.Name = "dgdHyodaiResult"
        Me.dgdHyodaiResult.RowFooters.MaxMFooters = 5
        Me.dgdHyodaiResult.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdHyodaiResult.RowHeaders.Highlight = False
        Me.dgdHyodaiResult.RowHeaders.MaxMHeaders = 5
        Me.dgdHyodaiResult.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdHyodaiResult.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.CellsWithRowHeader
        Me.dgdHyodaiResult.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.Single
        Me.dgdHyodaiResult.Size = New System.Drawing.Size(288, 124)
        Me.dgdHyodaiResult.TabIndex = 3
        Me.dgdHyodaiResult.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dgdHyodaiResult.ViewMode = GrapeCity.Win.ElTabelle.MViewMode.Row
        '
        'btnTsuika
        '
        Me.btnTsuika.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnTsuika.ExecuteEnterClick = False
        Me.btnTsuika.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnTsuika.Location = New System.Drawing.Point(576, 270)
        Me.btnTsuika.MoveShiftEnter = True
        Me.btnTsuika.Name = "btnTsuika"
        Me.btnTsuika.Size = New System.Drawing.Size(88, 32)
        Me.btnTsuika.TabIndex = 2
        Me.btnTsuika.Text = "追加"
        Me.btnTsuika.UseHotTracking = Infragistics.Win.DefaultableBoolean.True
        '
        'btnAllDelete
        '
        Me.btnAllDelete.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnAllDelete.ExecuteEnterClick = False
        Me.btnAllDelete.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnAllDelete.Location = New System.Drawing.Point(808, 376)
        Me.btnAllDelete.MoveShiftEnter = True
        Me.btnAllDelete.Name = "btnAllDelete"
        Me.btnAllDelete.Size = New System.Drawing.Size(88, 32)
        Me.btnAllDelete.TabIndex = 4
        Me.btnAllDelete.Text = "全削除"
        Me.btnAllDelete.UseHotTracking = Infragistics.Win.DefaultableBoolean.True
        '
        'btnDelete
        '
        Me.btnDelete.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnDelete.ExecuteEnterClick = False
        Me.btnDelete.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDelete.Location = New System.Drawing.Point(912, 376)
        Me.btnDelete.MoveShiftEnter = True
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(88, 32)
        Me.btnDelete.TabIndex = 5
        Me.btnDelete.Text = "削除"
        Me.btnDelete.UseHotTracking = Infragistics.Win.DefaultableBoolean.True
        '
        'uclOutputHoho
        '
        Me.uclOutputHoho.Location = New System.Drawing.Point(712, 440)
        Me.uclOutputHoho.Name = "uclOutputHoho"
        Me.uclOutputHoho.Size = New System.Drawing.Size(80, 20)
        Me.uclOutputHoho.TabIndex = 67
        Me.uclOutputHoho.TabStop = False
        Me.uclOutputHoho.Text = "出力方法"
        '
        'uclExportMonthTitle
        '
        Me.uclExportMonthTitle.Location = New System.Drawing.Point(712, 472)
        Me.uclExportMonthTitle.Name = "uclExportMonthTitle"
        Me.uclExportMonthTitle.Size = New System.Drawing.Size(80, 20)
        Me.uclExportMonthTitle.TabIndex = 68
        Me.uclExportMonthTitle.TabStop = False
        Me.uclExportMonthTitle.Text = "抽出月"
        '
        'optOutputHoho0
        '
        Me.optOutputHoho0.Checked = True
        Me.optOutputHoho0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optOutputHoho0.Location = New System.Drawing.Point(807, 440)
        Me.optOutputHoho0.Name = "optOutputHoho0"
        Me.optOutputHoho0.Size = New System.Drawing.Size(56, 24)
        Me.optOutputHoho0.TabIndex = 6
        Me.optOutputHoho0.TabStop = True
        Me.optOutputHoho0.Text = "CSV"
        '
        'optOutputHoho1
        '
        Me.optOutputHoho1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optOutputHoho1.Location = New System.Drawing.Point(880, 440)
        Me.optOutputHoho1.Name = "optOutputHoho1"
        Me.optOutputHoho1.Size = New System.Drawing.Size(72, 24)
        Me.optOutputHoho1.TabIndex = 7
        Me.optOutputHoho1.Text = "テキスト"
        '
        'lblMonth
        '
        Me.lblMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMonth.Location = New System.Drawing.Point(832, 472)
        Me.lblMonth.Name = "lblMonth"
        Me.lblMonth.Size = New System.Drawing.Size(24, 16)
        Me.lblMonth.TabIndex = 72
        Me.lblMonth.Text = "月"
        '
        'uclExportMonth
        '
        Me.uclExportMonth.GuideData = Nothing
        Me.uclExportMonth.Location = New System.Drawing.Point(808, 472)
        Me.uclExportMonth.Modified = False
        Me.uclExportMonth.Name = "uclExportMonth"
        Me.uclExportMonth.Size = New System.Drawing.Size(24, 20)
        Me.uclExportMonth.TabIndex = 8
        Me.uclExportMonth.Value = Nothing
        '
        'picHyodai
        '
        Me.picHyodai.BorderShadowColor = System.Drawing.Color.Empty
        Me.picHyodai.Image = resources.GetObject("picHyodai.Image")
        Me.picHyodai.Location = New System.Drawing.Point(336, 72)
        Me.picHyodai.MaintainAspectRatio = False
        Me.picHyodai.Name = "picHyodai"
        Me.picHyodai.ScaleImage = Infragistics.Win.ScaleImage.OnlyWhenNeeded
        Me.picHyodai.Size = New System.Drawing.Size(360, 424)
        Me.picHyodai.TabIndex = 74
        '
        'lblSelectNaiyo
        '
        Me.lblSelectNaiyo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSelectNaiyo.Location = New System.Drawing.Point(712, 200)
        Me.lblSelectNaiyo.Name = "lblSelectNaiyo"
        Me.lblSelectNaiyo.Size = New System.Drawing.Size(100, 16)
        Me.lblSelectNaiyo.TabIndex = 75
        Me.lblSelectNaiyo.Text = "選択内容一覧"
        '
        'frmZaiSpKaikeiDataChushutsu
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 695)
        Me.Controls.Add(Me.lblSelectNaiyo)
        Me.Controls.Add(Me.uclExportMonth)
        Me.Controls.Add(Me.lblMonth)
        Me.Controls.Add(Me.optOutputHoho1)
        Me.Controls.Add(Me.optOutputHoho0)
        Me.Controls.Add(Me.uclExportMonthTitle)
        Me.Controls.Add(Me.uclOutputHoho)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnAllDelete)
        Me.Controls.Add(Me.btnTsuika)
        Me.Controls.Add(Me.dgdHyodaiResult)
        Me.Controls.Add(Me.dgdHyodai)
        Me.Controls.Add(Me.lblHyodai)
        Me.Controls.Add(Me.picHyodai)
        Me.Name = "frmZaiSpKaikeiDataChushutsu"
        Me.Text = "会計データ抽出処理"
        Me.UseConfirmArea = False
        Me.Controls.SetChildIndex(Me.picHyodai, 0)
        Me.Controls.SetChildIndex(Me.lblHyodai, 0)
        Me.Controls.SetChildIndex(Me.dgdHyodai, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.dgdHyodaiResult, 0)
        Me.Controls.SetChildIndex(Me.btnTsuika, 0)
        Me.Controls.SetChildIndex(Me.btnAllDelete, 0)
        Me.Controls.SetChildIndex(Me.btnDelete, 0)
        Me.Controls.SetChildIndex(Me.uclOutputHoho, 0)
        Me.Controls.SetChildIndex(Me.uclExportMonthTitle, 0)
        Me.Controls.SetChildIndex(Me.optOutputHoho0, 0)
        Me.Controls.SetChildIndex(Me.optOutputHoho1, 0)
        Me.Controls.SetChildIndex(Me.lblMonth, 0)
        Me.Controls.SetChildIndex(Me.uclExportMonth, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblSelectNaiyo, 0)
        CType(Me.dgdHyodai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgdHyodaiResult, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
