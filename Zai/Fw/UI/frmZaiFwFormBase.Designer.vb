Option Explicit On
Imports System.ComponentModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiFwFormBase
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    Protected Friend WithEvents uclBaseHeader As Framework.UI.JalnorexHeaderControl
    Protected Friend WithEvents staBaseStatusBar As Framework.UI.JalnorexStatusBar
    Protected Friend WithEvents uclBaseFunction As Framework.UI.JalnorexFunctionControl
    Protected Friend WithEvents btnBaseAffirmation As Framework.UI.JalnorexButton
    Protected Friend WithEvents uclBaseFixGuide As Framework.UI.JalnorexFixGuide

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.uclBaseHeader = New Framework.UI.JalnorexHeaderControl()
        Me.staBaseStatusBar = New Framework.UI.JalnorexStatusBar()
        Me.uclBaseFunction = New Framework.UI.JalnorexFunctionControl()
        Me.uclBaseFixGuide = New Framework.UI.JalnorexFixGuide()
        Me.btnBaseAffirmation = New Framework.UI.JalnorexButton()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.ActiveSubSystem = ""
        Me.uclBaseHeader.BackColor = System.Drawing.Color.White
        Me.uclBaseHeader.ColumnColor = System.Drawing.Color.White
        Me.uclBaseHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.uclBaseHeader.IsKanendo = false
        Me.uclBaseHeader.KanendoImage = Nothing
        Me.uclBaseHeader.KomonKubun = CType(1,Short)
        Me.uclBaseHeader.KomonName = ""
        Me.uclBaseHeader.KomonNumber = ""
        Me.uclBaseHeader.KubunColor = System.Drawing.Color.FromArgb(CType(CType(237,Byte),Integer), CType(CType(242,Byte),Integer), CType(CType(242,Byte),Integer))
        Me.uclBaseHeader.Location = New System.Drawing.Point(0, 0)
        Me.uclBaseHeader.Name = "uclBaseHeader"
        Me.uclBaseHeader.NendoFrom = ""
        Me.uclBaseHeader.NendoTo = ""
        Me.uclBaseHeader.Size = New System.Drawing.Size(1016, 36)
        Me.uclBaseHeader.SubSystemColor = System.Drawing.Color.FromArgb(CType(CType(237,Byte),Integer), CType(CType(242,Byte),Integer), CType(CType(242,Byte),Integer))
        Me.uclBaseHeader.TabIndex = 0
        Me.uclBaseHeader.TabStop = false
        '
        'staBaseStatusBar
        '
        Me.staBaseStatusBar.Location = New System.Drawing.Point(0, 674)
        Me.staBaseStatusBar.Name = "staBaseStatusBar"
        Me.staBaseStatusBar.Size = New System.Drawing.Size(1016, 22)
        Me.staBaseStatusBar.StatusPanelLoad = ""
        Me.staBaseStatusBar.TabIndex = 1
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.uclBaseFunction.F12KeyText = "終了"
        Me.uclBaseFunction.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.uclBaseFunction.Location = New System.Drawing.Point(0, 636)
        Me.uclBaseFunction.Name = "uclBaseFunction"
        Me.uclBaseFunction.SF12KeyText = "全終了"
        Me.uclBaseFunction.Size = New System.Drawing.Size(1016, 38)
        Me.uclBaseFunction.TabIndex = 2
        Me.uclBaseFunction.TabStop = false
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.FixGuideString = ""
        Me.uclBaseFixGuide.Location = New System.Drawing.Point(0, 561)
        Me.uclBaseFixGuide.Name = "uclBaseFixGuide"
        Me.uclBaseFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclBaseFixGuide.Size = New System.Drawing.Size(1016, 75)
        Me.uclBaseFixGuide.TabIndex = 3
        Me.uclBaseFixGuide.TabStop = false
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.btnBaseAffirmation.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnBaseAffirmation.ExecuteEnterClick = false
        Me.btnBaseAffirmation.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.btnBaseAffirmation.Location = New System.Drawing.Point(910, 580)
        Me.btnBaseAffirmation.MoveShiftEnter = true
        Me.btnBaseAffirmation.Name = "btnBaseAffirmation"
        Me.btnBaseAffirmation.Size = New System.Drawing.Size(88, 32)
        Me.btnBaseAffirmation.TabIndex = 60
        Me.btnBaseAffirmation.Text = "確認"
        Me.btnBaseAffirmation.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'frmZaiFwFormBase
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.btnBaseAffirmation)
        Me.Controls.Add(Me.uclBaseFixGuide)
        Me.Controls.Add(Me.uclBaseFunction)
        Me.Controls.Add(Me.staBaseStatusBar)
        Me.Controls.Add(Me.uclBaseHeader)
        Me.Name = "frmZaiFwFormBase"
        Me.Text = "frmZaiFwFormBase"
        Me.ResumeLayout(false)

    End Sub

End Class
