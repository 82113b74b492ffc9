<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiMsChohyoSetteiKus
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

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmZaiMsChohyoSetteiKus))
        Me.dgdUchiwakeshoName = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtUchiwakeshoName = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx()
        CType(Me.dgdUchiwakeshoName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdUchiwakeshoName.SuspendLayout()
        CType(Me.shtUchiwakeshoName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.F12KeyText = "閉じる"
        Me.uclBaseFunction.Name = "uclBaseFunction"
        Me.uclBaseFunction.SF12KeyText = ""
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        Me.uclBaseHeader.Name = "uclBaseHeader"
        '
        'staBaseStatusBar
        '
        Me.staBaseStatusBar.Name = "staBaseStatusBar"
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uclBaseFixGuide.Dock = System.Windows.Forms.DockStyle.None
        Me.uclBaseFixGuide.DockPadding.All = 1
        Me.uclBaseFixGuide.FixGuideString = ""
        Me.uclBaseFixGuide.Location = New System.Drawing.Point(0, 561)
        Me.uclBaseFixGuide.Name = "uclBaseFixGuide"
        Me.uclBaseFixGuide.Size = New System.Drawing.Size(1016, 75)
        Me.uclBaseFixGuide.TabIndex = 3
        Me.uclBaseFixGuide.TabStop = False
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.MoveShiftEnter = False
        Me.btnBaseAffirmation.Name = "btnBaseAffirmation"
        Me.btnBaseAffirmation.TabIndex = 1
        '
        'dgdUchiwakeshoName
        '
        Me.dgdUchiwakeshoName.Controls.Add(Me.shtUchiwakeshoName)
        Me.dgdUchiwakeshoName.KeepHighlighted = False
        Me.dgdUchiwakeshoName.Location = New System.Drawing.Point(16, 72)
        Me.dgdUchiwakeshoName.Name = "dgdUchiwakeshoName"
        Me.dgdUchiwakeshoName.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdUchiwakeshoName.ScrollBarStyle = GrapeCity.Win.ElTabelle.ScrollBarStyle.Simple
        Me.dgdUchiwakeshoName.ShowTabs = False
        Me.dgdUchiwakeshoName.Size = New System.Drawing.Size(452, 264)
        Me.dgdUchiwakeshoName.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdUchiwakeshoName.TabIndex = 0
        Me.dgdUchiwakeshoName.TabStyle = GrapeCity.Win.ElTabelle.TabStyle.Office2007
        '
        'shtUchiwakeshoName
        '
        Me.shtUchiwakeshoName.CellsStyle = GrapeCity.Win.ElTabelle.VisualStyle.Office2007
        Me.shtUchiwakeshoName.Data = resources.GetObject("shtUchiwakeshoName.Data")
        Me.shtUchiwakeshoName.DisabledBackColor = System.Drawing.Color.Empty
        Me.shtUchiwakeshoName.ExitOnArrows = True
        Me.shtUchiwakeshoName.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.SheetHelpKind.ShowItemInfo
        Me.shtUchiwakeshoName.HoldBackColor = System.Drawing.Color.Empty
        Me.shtUchiwakeshoName.HoldForeColor = System.Drawing.Color.Empty
        Me.shtUchiwakeshoName.Location = New System.Drawing.Point(2, 2)
        Me.shtUchiwakeshoName.MaxColumns = 3
        Me.shtUchiwakeshoName.MaxRows = 12
        Me.shtUchiwakeshoName.Name = "shtUchiwakeshoName"
        Me.shtUchiwakeshoName.OutLineColor = System.Drawing.Color.SteelBlue
        Me.shtUchiwakeshoName.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.Data
        Me.shtUchiwakeshoName.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.BlockSelection
        Me.shtUchiwakeshoName.Size = New System.Drawing.Size(431, 260)
        Me.shtUchiwakeshoName.TabIndex = 0
        '
        'frmZaiMsChohyoSetteiKus
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.dgdUchiwakeshoName)
        Me.Name = "frmZaiMsChohyoSetteiKus"
        Me.Text = "帳表別設定（科目内訳書）"
        Me.Controls.SetChildIndex(Me.dgdUchiwakeshoName, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        CType(Me.dgdUchiwakeshoName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdUchiwakeshoName.ResumeLayout(False)
        CType(Me.shtUchiwakeshoName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Private WithEvents dgdUchiwakeshoName As GrapeCity.Win.ElTabelle.WorkBook
    Private WithEvents shtUchiwakeshoName As Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
End Class
