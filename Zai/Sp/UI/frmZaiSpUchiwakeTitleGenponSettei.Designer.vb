Partial Class frmZaiSpUchiwakeTitleGenponSettei
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    Public Sub New()
        InitializeComponent()
    End Sub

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

    Friend WithEvents dgdUchiwakeTitleSettei As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents shtUchiwakeTitleSettei As Framework.UI.JalnorexSheetEx
    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmZaiSpUchiwakeTitleGenponSettei))
        Me.dgdUchiwakeTitleSettei = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtUchiwakeTitleSettei = New Framework.UI.JalnorexSheetEx
        Me.dgdUchiwakeTitleSettei.SuspendLayout()
        CType(Me.shtUchiwakeTitleSettei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        Me.uclBaseHeader.IsDisplayKomonInfo = False
        Me.uclBaseHeader.GyomuName = "01 新サンプル法人用"
        Me.uclBaseHeader.Name = "uclBaseHeader"
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.F12KeyText = "閉じる"
        Me.uclBaseFunction.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclBaseFunction.Name = "uclBaseFunction"
        Me.uclBaseFunction.SF12KeyText = ""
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
        'staBaseStatusBar
        '
        Me.staBaseStatusBar.Name = "staBaseStatusBar"
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.Name = "btnBaseAffirmation"
        Me.btnBaseAffirmation.MoveShiftEnter = False
        '
        'dgdUchiwakeTitleSettei
        '
        Me.dgdUchiwakeTitleSettei.Controls.Add(Me.shtUchiwakeTitleSettei)
        Me.dgdUchiwakeTitleSettei.KeepHighlighted = False
        Me.dgdUchiwakeTitleSettei.Location = New System.Drawing.Point(16, 48)
        Me.dgdUchiwakeTitleSettei.Name = "dgdUchiwakeTitleSettei"
        Me.dgdUchiwakeTitleSettei.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdUchiwakeTitleSettei.ScrollBarStyle = GrapeCity.Win.ElTabelle.ScrollBarStyle.FixedSingle
        Me.dgdUchiwakeTitleSettei.ShowTabs = False
        Me.dgdUchiwakeTitleSettei.Size = New System.Drawing.Size(326, 204)
        Me.dgdUchiwakeTitleSettei.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdUchiwakeTitleSettei.TabIndex = 0
        '
        'shtUchiwakeTitleSettei
        '
        Me.shtUchiwakeTitleSettei.Data = CType(resources.GetObject("shtUchiwakeTitleSettei.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtUchiwakeTitleSettei.DisabledBackColor = System.Drawing.Color.Empty
        Me.shtUchiwakeTitleSettei.ExitOnArrows = True
        Me.shtUchiwakeTitleSettei.HelpKind = Framework.Data.FwkConst.SheetHelpKind.HT
        Me.shtUchiwakeTitleSettei.HoldBackColor = System.Drawing.Color.Empty
        Me.shtUchiwakeTitleSettei.HoldForeColor = System.Drawing.Color.Empty
        Me.shtUchiwakeTitleSettei.Location = New System.Drawing.Point(2, 2)
        Me.shtUchiwakeTitleSettei.MaxColumns = 1
        Me.shtUchiwakeTitleSettei.MaxRows = 9
        Me.shtUchiwakeTitleSettei.Name = "shtUchiwakeTitleSettei"
        Me.shtUchiwakeTitleSettei.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.None
        Me.shtUchiwakeTitleSettei.Size = New System.Drawing.Size(322, 200)
        Me.shtUchiwakeTitleSettei.TabIndex = 0
        '
        'frmZaiSpUchiwakeTitleGenponSettei
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.dgdUchiwakeTitleSettei)
        Me.Name = "frmZaiSpUchiwakeTitleGenponSettei"
        Me.Text = "内訳表題設定"
        Me.Controls.SetChildIndex(Me.dgdUchiwakeTitleSettei, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.dgdUchiwakeTitleSettei.ResumeLayout(False)
        CType(Me.shtUchiwakeTitleSettei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
