Partial Class frmZaiBmInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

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

    Friend WithEvents dgdBumonInfo As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents shtBumonInfo As Framework.UI.JalnorexMergeSheet
    Friend WithEvents gpbKinoSetsumei As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKinoSetsumei As Framework.UI.JalnorexLabel
    Friend WithEvents btnTop As Framework.UI.JalnorexButton
    Friend WithEvents btnBottom As Framework.UI.JalnorexButton

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Sheetアクティビティ As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiBmInput))
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.dgdBumonInfo = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtBumonInfo = New Jalnorex.Ixvorio.Framework.UI.JalnorexMergeSheet()
        Me.lblKinoSetsumei = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.gpbKinoSetsumei = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.btnTop = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.btnBottom = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.dgdBumonInfo.SuspendLayout()
        CType(Me.shtBumonInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbKinoSetsumei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKinoSetsumei.SuspendLayout()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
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
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.MoveShiftEnter = False
        Me.btnBaseAffirmation.TabIndex = 4
        '
        'dgdBumonInfo
        '
        Me.dgdBumonInfo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdBumonInfo.Controls.Add(Me.shtBumonInfo)
        Me.dgdBumonInfo.KeepHighlighted = False
        Me.dgdBumonInfo.Location = New System.Drawing.Point(248, 48)
        Me.dgdBumonInfo.Name = "dgdBumonInfo"
        Me.dgdBumonInfo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdBumonInfo.ShowTabs = False
        Me.dgdBumonInfo.Size = New System.Drawing.Size(521, 484)
        Me.dgdBumonInfo.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdBumonInfo.TabIndex = 0
        '
        'shtBumonInfo
        '
        Me.shtBumonInfo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtBumonInfo.CustomToolTipInfo = Sheetアクティビティ
        Me.shtBumonInfo.Data = CType(resources.GetObject("shtBumonInfo.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtBumonInfo.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.SheetHelpKind.TooltipHint
        Me.shtBumonInfo.HoldBackColor = System.Drawing.Color.Empty
        Me.shtBumonInfo.HoldForeColor = System.Drawing.Color.Empty
        Me.shtBumonInfo.Location = New System.Drawing.Point(2, 2)
        Me.shtBumonInfo.Name = "shtBumonInfo"
        Me.shtBumonInfo.Size = New System.Drawing.Size(500, 480)
        Me.shtBumonInfo.TabIndex = 1
        Me.shtBumonInfo.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblKinoSetsumei
        '
        appearance3.TextVAlignAsString = "Middle"
        Me.lblKinoSetsumei.Appearance = appearance3
        Me.lblKinoSetsumei.Location = New System.Drawing.Point(12, 16)
        Me.lblKinoSetsumei.Name = "lblKinoSetsumei"
        Me.lblKinoSetsumei.Size = New System.Drawing.Size(200, 80)
        Me.lblKinoSetsumei.TabIndex = 4
        Me.lblKinoSetsumei.Text = "「階層」には「レベル」（0～8）を指定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "仕訳伝票で使用できる部門は「階層」が""0""の部門のみになります。"
        '
        'gpbKinoSetsumei
        '
        Me.gpbKinoSetsumei.Controls.Add(Me.lblKinoSetsumei)
        Me.gpbKinoSetsumei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbKinoSetsumei.HeaderAppearance = appearance1
        Me.gpbKinoSetsumei.Location = New System.Drawing.Point(24, 48)
        Me.gpbKinoSetsumei.Name = "gpbKinoSetsumei"
        Me.gpbKinoSetsumei.Size = New System.Drawing.Size(216, 104)
        Me.gpbKinoSetsumei.TabIndex = 5
        '
        'btnTop
        '
        Me.btnTop.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnTop.ExecuteEnterClick = False
        Me.btnTop.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnTop.Location = New System.Drawing.Point(800, 264)
        Me.btnTop.Name = "btnTop"
        Me.btnTop.Size = New System.Drawing.Size(88, 32)
        Me.btnTop.TabIndex = 2
        Me.btnTop.TabStop = False
        Me.btnTop.Text = "↑"
        Me.btnTop.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnBottom
        '
        Me.btnBottom.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnBottom.ExecuteEnterClick = False
        Me.btnBottom.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnBottom.Location = New System.Drawing.Point(800, 320)
        Me.btnBottom.Name = "btnBottom"
        Me.btnBottom.Size = New System.Drawing.Size(88, 32)
        Me.btnBottom.TabIndex = 3
        Me.btnBottom.TabStop = False
        Me.btnBottom.Text = "↓"
        Me.btnBottom.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'frmZaiBmInput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.btnBottom)
        Me.Controls.Add(Me.btnTop)
        Me.Controls.Add(Me.gpbKinoSetsumei)
        Me.Controls.Add(Me.dgdBumonInfo)
        Me.Name = "frmZaiBmInput"
        Me.Text = "部門登録・訂正"
        Me.UseExclusion = True
        Me.UsePastNoEdit = True
        Me.Controls.SetChildIndex(Me.dgdBumonInfo, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.gpbKinoSetsumei, 0)
        Me.Controls.SetChildIndex(Me.btnTop, 0)
        Me.Controls.SetChildIndex(Me.btnBottom, 0)
        Me.dgdBumonInfo.ResumeLayout(False)
        CType(Me.shtBumonInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKinoSetsumei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKinoSetsumei.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
