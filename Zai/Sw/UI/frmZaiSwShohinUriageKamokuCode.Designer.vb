<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiSwShohinUriageKamokuCode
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

    Private WithEvents dgdKamokuList As GrapeCity.Win.ElTabelle.WorkBook

    Private WithEvents guiKamokuGuide As Zai.Fw.UI.frmZaiFwKamokuGuide

    Private WithEvents shtKamokuList As Framework.UI.JalnorexSheetEx

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmZaiSwShohinUriageKamokuCode))
        Me.dgdKamokuList = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtKamokuList = New Framework.UI.JalnorexSheetEx
        Me.guiKamokuGuide = New Zai.Fw.UI.frmZaiFwKamokuGuide
        Me.dgdKamokuList.SuspendLayout()
        CType(Me.shtKamokuList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        Me.uclBaseHeader.Name = "uclBaseHeader"
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.DockPadding.All = 1
        Me.uclBaseFixGuide.FixGuideString = ""
        Me.uclBaseFixGuide.Location = New System.Drawing.Point(0, 561)
        Me.uclBaseFixGuide.Name = "uclBaseFixGuide"
        Me.uclBaseFixGuide.Size = New System.Drawing.Size(1016, 75)
        Me.uclBaseFixGuide.TabIndex = 2
        Me.uclBaseFixGuide.TabStop = False
        '
        'staBaseStatusBar
        '
        Me.staBaseStatusBar.Name = "staBaseStatusBar"
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.MoveShiftEnter = False
        Me.btnBaseAffirmation.Name = "btnBaseAffirmation"
        Me.btnBaseAffirmation.TabIndex = 0
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.F5KeyText = "初期化"
        Me.uclBaseFunction.F6KeyText = "行追加"
        Me.uclBaseFunction.F8KeyText = "行削除"
        Me.uclBaseFunction.Name = "uclBaseFunction"
        Me.uclBaseFunction.SF12KeyText = ""
        Me.uclBaseFunction.SF2KeyText = "案内前進"
        Me.uclBaseFunction.SF3KeyText = "案内後退"
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後退"
        '
        'dgdKamokuList
        '
        Me.dgdKamokuList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdKamokuList.Controls.Add(Me.shtKamokuList)
        Me.dgdKamokuList.KeepHighlighted = False
        Me.dgdKamokuList.Location = New System.Drawing.Point(16, 48)
        Me.dgdKamokuList.Name = "dgdKamokuList"
        Me.dgdKamokuList.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdKamokuList.ScrollBarStyle = GrapeCity.Win.ElTabelle.ScrollBarStyle.Office2007
        Me.dgdKamokuList.ShowTabs = False
        Me.dgdKamokuList.Size = New System.Drawing.Size(216, 504)
        Me.dgdKamokuList.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdKamokuList.TabIndex = 1
        '
        'shtKamokuList
        '
        Me.shtKamokuList.Data = CType(resources.GetObject("shtKamokuList.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtKamokuList.DisabledBackColor = System.Drawing.Color.Empty
        Me.shtKamokuList.HelpKind = Framework.Data.FwkConst.SheetHelpKind.GuideHint
        Me.shtKamokuList.HoldBackColor = System.Drawing.Color.Empty
        Me.shtKamokuList.HoldForeColor = System.Drawing.Color.Empty
        Me.shtKamokuList.Location = New System.Drawing.Point(2, 2)
        Me.shtKamokuList.MaxColumns = 4
        Me.shtKamokuList.MaxRows = 24
        Me.shtKamokuList.Name = "shtKamokuList"
        Me.shtKamokuList.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.Cells
        Me.shtKamokuList.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.Normal
        Me.shtKamokuList.Size = New System.Drawing.Size(195, 500)
        Me.shtKamokuList.TabIndex = 0
        '
        'guiKamokuGuide
        '
        Me.guiKamokuGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiKamokuGuide.GuideData = Nothing
        Me.guiKamokuGuide.GuideFormType = Nothing
        Me.guiKamokuGuide.GuidePosition = Nothing
        Me.guiKamokuGuide.GuidePositionID = Nothing
        Me.guiKamokuGuide.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiKamokuGuide.IsPLKamokuOnlyFlg = True
        Me.guiKamokuGuide.ParentForm = Me
        Me.guiKamokuGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiKamokuGuide.TargetWorkSheet = Me.shtKamokuList
        Me.guiKamokuGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiKamokuGuide.UserContext = Nothing
        '
        'frmZaiSwShohinUriageKamokuCode
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.dgdKamokuList)
        Me.Name = "frmZaiSwShohinUriageKamokuCode"
        Me.Text = "商品売上科目コード設定"
        Me.Controls.SetChildIndex(Me.dgdKamokuList, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.dgdKamokuList.ResumeLayout(False)
        CType(Me.shtKamokuList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
