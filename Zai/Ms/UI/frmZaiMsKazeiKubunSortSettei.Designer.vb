Partial Class frmZaiMsKazeiKubunSortSettei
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim SheetToolTipDataCollection1 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiMsKazeiKubunSortSettei))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.btnUp = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.btnDown = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.dgdKazeiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx()
        Me.gpbUseKazeiKbnInventory = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optUseKazeiKbnInventory1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optUseKazeiKbnInventory0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbUseKazeiKbnReverseCharge = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optUseKazeiKbnReverseCharge1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optUseKazeiKbnReverseCharge0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbUseKazeiKbnTaxCargo = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optUseKazeiKbnTaxCargo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optUseKazeiKbnTaxCargo0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbUseKazeiKbnExport = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optUseKazeiKbnExport1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optUseKazeiKbnExport0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        CType(Me.dgdKazeiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbUseKazeiKbnInventory, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbUseKazeiKbnInventory.SuspendLayout()
        CType(Me.gpbUseKazeiKbnReverseCharge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbUseKazeiKbnReverseCharge.SuspendLayout()
        CType(Me.gpbUseKazeiKbnTaxCargo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbUseKazeiKbnTaxCargo.SuspendLayout()
        CType(Me.gpbUseKazeiKbnExport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbUseKazeiKbnExport.SuspendLayout()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.F2KeyText = "上移動"
        Me.uclBaseFunction.F3KeyText = "下移動"
        Me.uclBaseFunction.F9KeyText = "出力指示"
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後退"
        '
        'btnUp
        '
        Me.btnUp.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnUp.Location = New System.Drawing.Point(831, 262)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(70, 30)
        Me.btnUp.TabIndex = 11
        Me.btnUp.Text = "↑"
        Me.btnUp.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnDown
        '
        Me.btnDown.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnDown.Location = New System.Drawing.Point(831, 309)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(70, 30)
        Me.btnDown.TabIndex = 12
        Me.btnDown.Text = "↓"
        Me.btnDown.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'dgdKazeiKbn
        '
        Me.dgdKazeiKbn.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdKazeiKbn.ColumnHeaders.AllowResize = CType(0, GrapeCity.Win.ElTabelle.DirectionMode)
        Me.dgdKazeiKbn.ColumnHeaders.Highlight = False
        Me.dgdKazeiKbn.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.dgdKazeiKbn.Data = CType(resources.GetObject("dgdKazeiKbn.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdKazeiKbn.EditType = CType(2, GrapeCity.Win.ElTabelle.EditType)
        Me.dgdKazeiKbn.EnterMoveDirection = Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx.Direction.Down
        Me.dgdKazeiKbn.ExitOnArrows = True
        Me.dgdKazeiKbn.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.MultiRowSheetHelpKind.ToolTip
        Me.dgdKazeiKbn.Location = New System.Drawing.Point(390, 64)
        Me.dgdKazeiKbn.MaxMRows = 1
        Me.dgdKazeiKbn.Name = "dgdKazeiKbn"
        Me.dgdKazeiKbn.RowFooters.MaxMFooters = 1
        Me.dgdKazeiKbn.RowHeaders.AllowResize = CType(0, GrapeCity.Win.ElTabelle.DirectionMode)
        Me.dgdKazeiKbn.RowHeaders.Highlight = False
        Me.dgdKazeiKbn.RowHeaders.MaxMHeaders = 1
        Me.dgdKazeiKbn.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdKazeiKbn.SelectableArea = CType(2, GrapeCity.Win.ElTabelle.SelectableArea)
        Me.dgdKazeiKbn.SelectionType = CType(0, GrapeCity.Win.ElTabelle.SelectionType)
        Me.dgdKazeiKbn.Size = New System.Drawing.Size(422, 484)
        Me.dgdKazeiKbn.TabIndex = 4
        Me.dgdKazeiKbn.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dgdKazeiKbn.ViewMode = CType(3, GrapeCity.Win.ElTabelle.MViewMode)
        '
        'gpbUseKazeiKbnInventory
        '
        Me.gpbUseKazeiKbnInventory.BackColorInternal = System.Drawing.Color.Transparent
        Me.gpbUseKazeiKbnInventory.Controls.Add(Me.optUseKazeiKbnInventory1)
        Me.gpbUseKazeiKbnInventory.Controls.Add(Me.optUseKazeiKbnInventory0)
        Me.gpbUseKazeiKbnInventory.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbUseKazeiKbnInventory.HeaderAppearance = Appearance1
        Me.gpbUseKazeiKbnInventory.Location = New System.Drawing.Point(21, 286)
        Me.gpbUseKazeiKbnInventory.Name = "gpbUseKazeiKbnInventory"
        Me.gpbUseKazeiKbnInventory.Size = New System.Drawing.Size(339, 54)
        Me.gpbUseKazeiKbnInventory.TabIndex = 3
        Me.gpbUseKazeiKbnInventory.Text = "棚卸資産の調整関連の課税区分の表示"
        '
        'optUseKazeiKbnInventory1
        '
        Me.optUseKazeiKbnInventory1.Checked = True
        Me.optUseKazeiKbnInventory1.Location = New System.Drawing.Point(150, 24)
        Me.optUseKazeiKbnInventory1.Name = "optUseKazeiKbnInventory1"
        Me.optUseKazeiKbnInventory1.Size = New System.Drawing.Size(104, 20)
        Me.optUseKazeiKbnInventory1.TabIndex = 1
        Me.optUseKazeiKbnInventory1.TabStop = True
        Me.optUseKazeiKbnInventory1.Text = "表示する"
        '
        'optUseKazeiKbnInventory0
        '
        Me.optUseKazeiKbnInventory0.Location = New System.Drawing.Point(16, 24)
        Me.optUseKazeiKbnInventory0.Name = "optUseKazeiKbnInventory0"
        Me.optUseKazeiKbnInventory0.Size = New System.Drawing.Size(104, 20)
        Me.optUseKazeiKbnInventory0.TabIndex = 0
        Me.optUseKazeiKbnInventory0.Text = "表示しない"
        '
        'gpbUseKazeiKbnReverseCharge
        '
        Me.gpbUseKazeiKbnReverseCharge.BackColorInternal = System.Drawing.Color.Transparent
        Me.gpbUseKazeiKbnReverseCharge.Controls.Add(Me.optUseKazeiKbnReverseCharge1)
        Me.gpbUseKazeiKbnReverseCharge.Controls.Add(Me.optUseKazeiKbnReverseCharge0)
        Me.gpbUseKazeiKbnReverseCharge.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbUseKazeiKbnReverseCharge.HeaderAppearance = Appearance2
        Me.gpbUseKazeiKbnReverseCharge.Location = New System.Drawing.Point(21, 202)
        Me.gpbUseKazeiKbnReverseCharge.Name = "gpbUseKazeiKbnReverseCharge"
        Me.gpbUseKazeiKbnReverseCharge.Size = New System.Drawing.Size(339, 69)
        Me.gpbUseKazeiKbnReverseCharge.TabIndex = 2
        Me.gpbUseKazeiKbnReverseCharge.Text = "特定課税仕入(リバースチャージ)、消費者向け国外電気通信役務関連の課税区分の表示"
        '
        'optUseKazeiKbnReverseCharge1
        '
        Me.optUseKazeiKbnReverseCharge1.Checked = True
        Me.optUseKazeiKbnReverseCharge1.Location = New System.Drawing.Point(150, 39)
        Me.optUseKazeiKbnReverseCharge1.Name = "optUseKazeiKbnReverseCharge1"
        Me.optUseKazeiKbnReverseCharge1.Size = New System.Drawing.Size(104, 20)
        Me.optUseKazeiKbnReverseCharge1.TabIndex = 1
        Me.optUseKazeiKbnReverseCharge1.TabStop = True
        Me.optUseKazeiKbnReverseCharge1.Text = "表示する"
        '
        'optUseKazeiKbnReverseCharge0
        '
        Me.optUseKazeiKbnReverseCharge0.Location = New System.Drawing.Point(16, 39)
        Me.optUseKazeiKbnReverseCharge0.Name = "optUseKazeiKbnReverseCharge0"
        Me.optUseKazeiKbnReverseCharge0.Size = New System.Drawing.Size(104, 20)
        Me.optUseKazeiKbnReverseCharge0.TabIndex = 0
        Me.optUseKazeiKbnReverseCharge0.Text = "表示しない"
        '
        'gpbUseKazeiKbnTaxCargo
        '
        Me.gpbUseKazeiKbnTaxCargo.BackColorInternal = System.Drawing.Color.Transparent
        Me.gpbUseKazeiKbnTaxCargo.Controls.Add(Me.optUseKazeiKbnTaxCargo1)
        Me.gpbUseKazeiKbnTaxCargo.Controls.Add(Me.optUseKazeiKbnTaxCargo0)
        Me.gpbUseKazeiKbnTaxCargo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance3.ForeColor = System.Drawing.Color.Blue
        Me.gpbUseKazeiKbnTaxCargo.HeaderAppearance = Appearance3
        Me.gpbUseKazeiKbnTaxCargo.Location = New System.Drawing.Point(21, 133)
        Me.gpbUseKazeiKbnTaxCargo.Name = "gpbUseKazeiKbnTaxCargo"
        Me.gpbUseKazeiKbnTaxCargo.Size = New System.Drawing.Size(339, 54)
        Me.gpbUseKazeiKbnTaxCargo.TabIndex = 1
        Me.gpbUseKazeiKbnTaxCargo.Text = "輸入関連の課税区分の表示"
        '
        'optUseKazeiKbnTaxCargo1
        '
        Me.optUseKazeiKbnTaxCargo1.Checked = True
        Me.optUseKazeiKbnTaxCargo1.Location = New System.Drawing.Point(150, 24)
        Me.optUseKazeiKbnTaxCargo1.Name = "optUseKazeiKbnTaxCargo1"
        Me.optUseKazeiKbnTaxCargo1.Size = New System.Drawing.Size(104, 20)
        Me.optUseKazeiKbnTaxCargo1.TabIndex = 1
        Me.optUseKazeiKbnTaxCargo1.TabStop = True
        Me.optUseKazeiKbnTaxCargo1.Text = "表示する"
        '
        'optUseKazeiKbnTaxCargo0
        '
        Me.optUseKazeiKbnTaxCargo0.Location = New System.Drawing.Point(16, 24)
        Me.optUseKazeiKbnTaxCargo0.Name = "optUseKazeiKbnTaxCargo0"
        Me.optUseKazeiKbnTaxCargo0.Size = New System.Drawing.Size(104, 20)
        Me.optUseKazeiKbnTaxCargo0.TabIndex = 0
        Me.optUseKazeiKbnTaxCargo0.Text = "表示しない"
        '
        'gpbUseKazeiKbnExport
        '
        Me.gpbUseKazeiKbnExport.BackColorInternal = System.Drawing.Color.Transparent
        Me.gpbUseKazeiKbnExport.Controls.Add(Me.optUseKazeiKbnExport1)
        Me.gpbUseKazeiKbnExport.Controls.Add(Me.optUseKazeiKbnExport0)
        Me.gpbUseKazeiKbnExport.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance4.ForeColor = System.Drawing.Color.Blue
        Me.gpbUseKazeiKbnExport.HeaderAppearance = Appearance4
        Me.gpbUseKazeiKbnExport.Location = New System.Drawing.Point(21, 64)
        Me.gpbUseKazeiKbnExport.Name = "gpbUseKazeiKbnExport"
        Me.gpbUseKazeiKbnExport.Size = New System.Drawing.Size(339, 54)
        Me.gpbUseKazeiKbnExport.TabIndex = 0
        Me.gpbUseKazeiKbnExport.Text = "輸出関連の課税区分の表示"
        '
        'optUseKazeiKbnExport1
        '
        Me.optUseKazeiKbnExport1.Checked = True
        Me.optUseKazeiKbnExport1.Location = New System.Drawing.Point(150, 24)
        Me.optUseKazeiKbnExport1.Name = "optUseKazeiKbnExport1"
        Me.optUseKazeiKbnExport1.Size = New System.Drawing.Size(104, 20)
        Me.optUseKazeiKbnExport1.TabIndex = 1
        Me.optUseKazeiKbnExport1.TabStop = True
        Me.optUseKazeiKbnExport1.Text = "表示する"
        '
        'optUseKazeiKbnExport0
        '
        Me.optUseKazeiKbnExport0.Location = New System.Drawing.Point(16, 24)
        Me.optUseKazeiKbnExport0.Name = "optUseKazeiKbnExport0"
        Me.optUseKazeiKbnExport0.Size = New System.Drawing.Size(104, 20)
        Me.optUseKazeiKbnExport0.TabIndex = 0
        Me.optUseKazeiKbnExport0.Text = "表示しない"
        '
        'frmZaiMsKazeiKubunSortSettei
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.gpbUseKazeiKbnInventory)
        Me.Controls.Add(Me.gpbUseKazeiKbnReverseCharge)
        Me.Controls.Add(Me.gpbUseKazeiKbnTaxCargo)
        Me.Controls.Add(Me.gpbUseKazeiKbnExport)
        Me.Controls.Add(Me.dgdKazeiKbn)
        Me.Controls.Add(Me.btnDown)
        Me.Controls.Add(Me.btnUp)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "frmZaiMsKazeiKubunSortSettei"
        Me.Text = "消費税課税区分ガイド表示設定"
        Me.Controls.SetChildIndex(Me.btnUp, 0)
        Me.Controls.SetChildIndex(Me.btnDown, 0)
        Me.Controls.SetChildIndex(Me.dgdKazeiKbn, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.gpbUseKazeiKbnExport, 0)
        Me.Controls.SetChildIndex(Me.gpbUseKazeiKbnTaxCargo, 0)
        Me.Controls.SetChildIndex(Me.gpbUseKazeiKbnReverseCharge, 0)
        Me.Controls.SetChildIndex(Me.gpbUseKazeiKbnInventory, 0)
        CType(Me.dgdKazeiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbUseKazeiKbnInventory, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbUseKazeiKbnInventory.ResumeLayout(False)
        CType(Me.gpbUseKazeiKbnReverseCharge, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbUseKazeiKbnReverseCharge.ResumeLayout(False)
        CType(Me.gpbUseKazeiKbnTaxCargo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbUseKazeiKbnTaxCargo.ResumeLayout(False)
        CType(Me.gpbUseKazeiKbnExport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbUseKazeiKbnExport.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnUp As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents btnDown As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents gpbUseKazeiKbnInventory As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents optUseKazeiKbnInventory1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optUseKazeiKbnInventory0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbUseKazeiKbnReverseCharge As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents optUseKazeiKbnReverseCharge1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optUseKazeiKbnReverseCharge0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbUseKazeiKbnTaxCargo As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents optUseKazeiKbnTaxCargo1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optUseKazeiKbnTaxCargo0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbUseKazeiKbnExport As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents optUseKazeiKbnExport1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optUseKazeiKbnExport0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents dgdKazeiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
End Class
