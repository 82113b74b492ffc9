Option Strict On
Option Explicit On
Partial Class frmZaiFwTreeFormBase
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    Protected Friend WithEvents treBase As Jalnorex.Ixvorio.Framework.UI.JalnorexTree
    Protected Friend WithEvents btnBaseMovePrevious As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Protected Friend WithEvents btnBaseMoveNext As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents pnlBase2 As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Protected Friend WithEvents treBaseSplitter As Jalnorex.Ixvorio.Framework.UI.JalnorexSplitter
    Protected Friend WithEvents pnlBaseTree As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Protected Friend WithEvents pnlBaseApp As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Override1 As Infragistics.Win.UltraWinTree.Override = New Infragistics.Win.UltraWinTree.Override()
        Me.pnlBaseTree = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.treBase = New Jalnorex.Ixvorio.Framework.UI.JalnorexTree()
        Me.pnlBase2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.btnBaseMovePrevious = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.btnBaseMoveNext = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.treBaseSplitter = New Jalnorex.Ixvorio.Framework.UI.JalnorexSplitter()
        Me.pnlBaseApp = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.pnlBaseTree.SuspendLayout()
        CType(Me.treBase, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBase2.SuspendLayout()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.FixGuideString = ""
        Me.uclBaseFixGuide.Location = New System.Drawing.Point(142, 561)
        Me.uclBaseFixGuide.Name = "uclBaseFixGuide"
        Me.uclBaseFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclBaseFixGuide.Size = New System.Drawing.Size(874, 75)
        Me.uclBaseFixGuide.TabIndex = 3
        Me.uclBaseFixGuide.TabStop = False
        '
        'pnlBaseTree
        '
        Me.pnlBaseTree.Controls.Add(Me.treBase)
        Me.pnlBaseTree.Controls.Add(Me.pnlBase2)
        Me.pnlBaseTree.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlBaseTree.Location = New System.Drawing.Point(0, 36)
        Me.pnlBaseTree.Name = "pnlBaseTree"
        Me.pnlBaseTree.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlBaseTree.Size = New System.Drawing.Size(140, 600)
        Me.pnlBaseTree.TabIndex = 5
        '
        'treBase
        '
        Me.treBase.Dock = System.Windows.Forms.DockStyle.Fill
        Me.treBase.HideSelection = False
        Me.treBase.Location = New System.Drawing.Point(3, 3)
        Me.treBase.Name = "treBase"
        Override1.SelectionType = Infragistics.Win.UltraWinTree.SelectType.None
        Me.treBase.Override = Override1
        Me.treBase.Size = New System.Drawing.Size(134, 490)
        Me.treBase.TabIndex = 0
        Me.treBase.TabStop = False
        '
        'pnlBase2
        '
        Me.pnlBase2.Controls.Add(Me.btnBaseMovePrevious)
        Me.pnlBase2.Controls.Add(Me.btnBaseMoveNext)
        Me.pnlBase2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBase2.Location = New System.Drawing.Point(3, 493)
        Me.pnlBase2.Name = "pnlBase2"
        Me.pnlBase2.Size = New System.Drawing.Size(134, 104)
        Me.pnlBase2.TabIndex = 4
        '
        'btnBaseMovePrevious
        '
        Me.btnBaseMovePrevious.AcceptsFocus = False
        Me.btnBaseMovePrevious.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnBaseMovePrevious.Location = New System.Drawing.Point(20, 8)
        Me.btnBaseMovePrevious.Name = "btnBaseMovePrevious"
        Me.btnBaseMovePrevious.Size = New System.Drawing.Size(48, 23)
        Me.btnBaseMovePrevious.TabIndex = 2
        Me.btnBaseMovePrevious.TabStop = False
        Me.btnBaseMovePrevious.Text = "前へ"
        Me.btnBaseMovePrevious.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnBaseMoveNext
        '
        Me.btnBaseMoveNext.AcceptsFocus = False
        Me.btnBaseMoveNext.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnBaseMoveNext.Location = New System.Drawing.Point(67, 8)
        Me.btnBaseMoveNext.Name = "btnBaseMoveNext"
        Me.btnBaseMoveNext.Size = New System.Drawing.Size(48, 23)
        Me.btnBaseMoveNext.TabIndex = 1
        Me.btnBaseMoveNext.TabStop = False
        Me.btnBaseMoveNext.Text = "次へ"
        Me.btnBaseMoveNext.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'treBaseSplitter
        '
        Me.treBaseSplitter.BackColor = System.Drawing.Color.Gray
        Me.treBaseSplitter.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.treBaseSplitter.Location = New System.Drawing.Point(140, 36)
        Me.treBaseSplitter.MinExtra = 400
        Me.treBaseSplitter.MinSize = 140
        Me.treBaseSplitter.Name = "treBaseSplitter"
        Me.treBaseSplitter.Size = New System.Drawing.Size(2, 600)
        Me.treBaseSplitter.TabIndex = 61
        Me.treBaseSplitter.TabStop = False
        '
        'pnlBaseApp
        '
        Me.pnlBaseApp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBaseApp.Location = New System.Drawing.Point(142, 36)
        Me.pnlBaseApp.Name = "pnlBaseApp"
        Me.pnlBaseApp.Size = New System.Drawing.Size(874, 525)
        Me.pnlBaseApp.TabIndex = 62
        '
        'frmZaiFwTreeFormBase
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlBaseApp)
        Me.Controls.Add(Me.treBaseSplitter)
        Me.Controls.Add(Me.pnlBaseTree)
        Me.Name = "frmZaiFwTreeFormBase"
        Me.Text = "frmZaiFwTreeFormBase"
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.pnlBaseTree, 0)
        Me.Controls.SetChildIndex(Me.treBaseSplitter, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.pnlBaseApp, 0)
        Me.pnlBaseTree.ResumeLayout(False)
        CType(Me.treBase, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBase2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
