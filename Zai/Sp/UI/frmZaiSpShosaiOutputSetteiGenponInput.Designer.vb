<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("13.1.0")> _
Partial Class frmZaiSpShosaiOutputSetteiGenponInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer
    Friend WithEvents lblChohyoBetuSetteiInfo As Framework.UI.JalnorexLabel
    Friend WithEvents dgdChohyoBetuSetteiInfo As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents shtChohyoBetuSetteiInfo As Framework.UI.JalnorexSheetEx

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmZaiSpShosaiOutputSetteiGenponInput))
        Me.lblChohyoBetuSetteiInfo = New Framework.UI.JalnorexLabel()
        Me.dgdChohyoBetuSetteiInfo = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtChohyoBetuSetteiInfo = New Framework.UI.JalnorexSheetEx()
        Me.dgdChohyoBetuSetteiInfo.SuspendLayout()
        CType(Me.shtChohyoBetuSetteiInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.Name = "btnBaseAffirmation"
        Me.btnBaseAffirmation.TabIndex = 4
        '
        'staBaseStatusBar
        '
        Me.staBaseStatusBar.Name = "staBaseStatusBar"
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.GyomuName = "01 新エッサム法人用"
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        Me.uclBaseHeader.IsDisplayKomonInfo = False
        Me.uclBaseHeader.Name = "uclBaseHeader"
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclBaseFunction.Name = "uclBaseFunction"
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.DockPadding.All = 1
        Me.uclBaseFixGuide.FixGuideString = ""
        Me.uclBaseFixGuide.Location = New System.Drawing.Point(0, 561)
        Me.uclBaseFixGuide.Name = "uclBaseFixGuide"
        Me.uclBaseFixGuide.Size = New System.Drawing.Size(1016, 75)
        Me.uclBaseFixGuide.TabIndex = 3
        Me.uclBaseFixGuide.TabStop = False
        '
        'lblChohyoBetuSetteiInfo
        '
        Appearance1.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblChohyoBetuSetteiInfo.Appearance = Appearance1
        Me.lblChohyoBetuSetteiInfo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChohyoBetuSetteiInfo.Location = New System.Drawing.Point(524, 48)
        Me.lblChohyoBetuSetteiInfo.Name = "lblChohyoBetuSetteiInfo"
        Me.lblChohyoBetuSetteiInfo.Size = New System.Drawing.Size(116, 20)
        Me.lblChohyoBetuSetteiInfo.TabIndex = 64
        Me.lblChohyoBetuSetteiInfo.Text = "帳表別設定情報"
        '
        'dgdChohyoBetuSetteiInfo
        '
        Me.dgdChohyoBetuSetteiInfo.Controls.Add(Me.shtChohyoBetuSetteiInfo)
        Me.dgdChohyoBetuSetteiInfo.KeepHighlighted = False
        Me.dgdChohyoBetuSetteiInfo.Location = New System.Drawing.Point(530, 80)
        Me.dgdChohyoBetuSetteiInfo.Name = "dgdChohyoBetuSetteiInfo"
        Me.dgdChohyoBetuSetteiInfo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdChohyoBetuSetteiInfo.ScrollBarStyle = GrapeCity.Win.ElTabelle.ScrollBarStyle.EnhancedLikeExcel
        Me.dgdChohyoBetuSetteiInfo.ShowTabs = False
        Me.dgdChohyoBetuSetteiInfo.Size = New System.Drawing.Size(404, 304)
        Me.dgdChohyoBetuSetteiInfo.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdChohyoBetuSetteiInfo.TabIndex = 3
        '
        'shtChohyoBetuSetteiInfo
        '
        Me.shtChohyoBetuSetteiInfo.CellsStyle = GrapeCity.Win.ElTabelle.VisualStyle.ModernUI
        Me.shtChohyoBetuSetteiInfo.Data = CType(resources.GetObject("shtChohyoBetuSetteiInfo.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtChohyoBetuSetteiInfo.DisabledBackColor = System.Drawing.Color.Empty
        Me.shtChohyoBetuSetteiInfo.HelpKind = Framework.Data.FwkConst.SheetHelpKind.Help
        Me.shtChohyoBetuSetteiInfo.HoldBackColor = System.Drawing.Color.Empty
        Me.shtChohyoBetuSetteiInfo.HoldForeColor = System.Drawing.Color.Empty
        Me.shtChohyoBetuSetteiInfo.Location = New System.Drawing.Point(2, 2)
        Me.shtChohyoBetuSetteiInfo.MaxColumns = 3
        Me.shtChohyoBetuSetteiInfo.MaxRows = 14
        Me.shtChohyoBetuSetteiInfo.Name = "shtChohyoBetuSetteiInfo"
        Me.shtChohyoBetuSetteiInfo.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.Cell
        Me.shtChohyoBetuSetteiInfo.Size = New System.Drawing.Size(400, 300)
        Me.shtChohyoBetuSetteiInfo.TabIndex = 0
        '
        'frmZaiSpShosaiOutputSetteiGenponInput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.dgdChohyoBetuSetteiInfo)
        Me.Controls.Add(Me.lblChohyoBetuSetteiInfo)
        Me.ExclusionFuncID = "ZaiG"
        Me.Name = "frmZaiSpShosaiOutputSetteiGenponInput"
        Me.Text = "詳細出力設定登録・訂正"
        Me.UseExclusion = True
        Me.Controls.SetChildIndex(Me.lblChohyoBetuSetteiInfo, 0)
        Me.Controls.SetChildIndex(Me.dgdChohyoBetuSetteiInfo, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.dgdChohyoBetuSetteiInfo.ResumeLayout(False)
        CType(Me.shtChohyoBetuSetteiInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
