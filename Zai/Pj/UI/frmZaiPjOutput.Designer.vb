Partial Class frmZaiPjOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtFromProjectName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblFromTo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclFromProjectCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents uclToProjectCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents txtToProjectName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents pnlProjectHani As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents uclProjectHani As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.pnlProjectHani = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclProjectHani = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.txtFromProjectName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclToProjectCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor()
        Me.lblFromTo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtToProjectName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclFromProjectCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor()
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDuplex.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        Me.pnlProjectHani.SuspendLayout()
        CType(Me.txtFromProjectName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToProjectName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'JalnorexFixGuide1
        '
        Me.JalnorexFixGuide1.TabIndex = 0
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Size = New System.Drawing.Size(524, 120)
        '
        'optDirectPrint
        '
        Me.optDirectPrint.Checked = False
        Me.optDirectPrint.TabStop = False
        '
        'optFormPrint
        '
        Me.optFormPrint.Checked = True
        Me.optFormPrint.TabStop = True
        '
        'pnlPrintShurui
        '
        Me.pnlPrintShurui.Enabled = False
        Me.pnlPrintShurui.Location = New System.Drawing.Point(0, 480)
        Me.pnlPrintShurui.Visible = False
        '
        'btnAllSelect
        '
        Me.btnAllSelect.TabIndex = 6
        '
        'btnAllClear
        '
        Me.btnAllClear.TabIndex = 7
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Enabled = False
        Me.pnlDuplex.Location = New System.Drawing.Point(0, 512)
        Me.pnlDuplex.Visible = False
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Location = New System.Drawing.Point(5, 176)
        '
        'uclFunction
        '
        Me.uclFunction.SF12KeyText = "全終了"
        '
        'uclHeader
        '
        Me.uclHeader.IsDisplayBtnTodokede = True
        '
        'pnlProjectHani
        '
        Me.pnlProjectHani.Controls.Add(Me.uclProjectHani)
        Me.pnlProjectHani.Controls.Add(Me.txtFromProjectName)
        Me.pnlProjectHani.Controls.Add(Me.uclToProjectCode)
        Me.pnlProjectHani.Controls.Add(Me.lblFromTo)
        Me.pnlProjectHani.Controls.Add(Me.txtToProjectName)
        Me.pnlProjectHani.Controls.Add(Me.uclFromProjectCode)
        Me.pnlProjectHani.Location = New System.Drawing.Point(5, 216)
        Me.pnlProjectHani.Name = "pnlProjectHani"
        Me.pnlProjectHani.Size = New System.Drawing.Size(569, 27)
        Me.pnlProjectHani.TabIndex = 5
        '
        'uclProjectHani
        '
        Me.uclProjectHani.Location = New System.Drawing.Point(4, 2)
        Me.uclProjectHani.Name = "uclProjectHani"
        Me.uclProjectHani.Size = New System.Drawing.Size(125, 24)
        Me.uclProjectHani.TabIndex = 0
        Me.uclProjectHani.TabStop = False
        Me.uclProjectHani.Text = "プロジェクト範囲"
        '
        'txtFromProjectName
        '
        Me.txtFromProjectName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFromProjectName.ControlEffect = GrapeCity.Win.Input.ControlEffect.Sunken
        Me.txtFromProjectName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFromProjectName.Location = New System.Drawing.Point(169, 3)
        Me.txtFromProjectName.Name = "txtFromProjectName"
        Me.txtFromProjectName.ReadOnly = True
        Me.txtFromProjectName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFromProjectName.Size = New System.Drawing.Size(164, 20)
        Me.txtFromProjectName.TabIndex = 1
        Me.txtFromProjectName.TabStop = False
        Me.txtFromProjectName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclToProjectCode
        '
        Me.uclToProjectCode.BumonLevel = 0
        Me.uclToProjectCode.GuideData = Nothing
        Me.uclToProjectCode.IsHasseiBumon = False
        Me.uclToProjectCode.IsKyotsuhiBumon = False
        Me.uclToProjectCode.IsNinniShukeisaki = False
        Me.uclToProjectCode.IsProject = True
        Me.uclToProjectCode.Location = New System.Drawing.Point(362, 3)
        Me.uclToProjectCode.MessageID = "Zai_Err_ProjectCode"
        Me.uclToProjectCode.Modified = False
        Me.uclToProjectCode.Name = "uclToProjectCode"
        Me.uclToProjectCode.Size = New System.Drawing.Size(40, 20)
        Me.uclToProjectCode.TabIndex = 2
        '
        'lblFromTo
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblFromTo.Appearance = Appearance1
        Me.lblFromTo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFromTo.Location = New System.Drawing.Point(339, 4)
        Me.lblFromTo.Name = "lblFromTo"
        Me.lblFromTo.Size = New System.Drawing.Size(20, 20)
        Me.lblFromTo.TabIndex = 0
        Me.lblFromTo.Text = "～"
        '
        'txtToProjectName
        '
        Me.txtToProjectName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtToProjectName.ControlEffect = GrapeCity.Win.Input.ControlEffect.Sunken
        Me.txtToProjectName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtToProjectName.Location = New System.Drawing.Point(401, 3)
        Me.txtToProjectName.Name = "txtToProjectName"
        Me.txtToProjectName.ReadOnly = True
        Me.txtToProjectName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtToProjectName.Size = New System.Drawing.Size(164, 20)
        Me.txtToProjectName.TabIndex = 3
        Me.txtToProjectName.TabStop = False
        Me.txtToProjectName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclFromProjectCode
        '
        Me.uclFromProjectCode.BumonLevel = 0
        Me.uclFromProjectCode.GuideData = Nothing
        Me.uclFromProjectCode.IsHasseiBumon = False
        Me.uclFromProjectCode.IsKyotsuhiBumon = False
        Me.uclFromProjectCode.IsNinniShukeisaki = False
        Me.uclFromProjectCode.IsProject = True
        Me.uclFromProjectCode.Location = New System.Drawing.Point(134, 3)
        Me.uclFromProjectCode.MessageID = "Zai_Err_ProjectCode"
        Me.uclFromProjectCode.Modified = False
        Me.uclFromProjectCode.Name = "uclFromProjectCode"
        Me.uclFromProjectCode.Size = New System.Drawing.Size(40, 20)
        Me.uclFromProjectCode.TabIndex = 0
        '
        'frmZaiPjOutput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlProjectHani)
        Me.Etc1Caption = "部数"
        Me.Etc1Visible = True
        Me.GroupCode = New String() {"PjList"}
        Me.HikaeVisible = False
        Me.JimushoHikaeVisible = False
        Me.JumenVisible = False
        Me.Name = "frmZaiPjOutput"
        Me.OutputOrderDirection = Jalnorex.Ixvorio.Framework.Report.Engine.frmFwkPrintShijiBase.Direction.Down
        Me.TeishutsuVisible = False
        Me.Text = "プロジェクト一覧表出力"
        Me.Controls.SetChildIndex(Me.JalnorexPanel1, 0)
        Me.Controls.SetChildIndex(Me.btnAllClear, 0)
        Me.Controls.SetChildIndex(Me.pnlDuplex, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputShurui, 0)
        Me.Controls.SetChildIndex(Me.JalnorexGroupBox1, 0)
        Me.Controls.SetChildIndex(Me.pnlPrintShurui, 0)
        Me.Controls.SetChildIndex(Me.JalnorexPanel2, 0)
        Me.Controls.SetChildIndex(Me.uclHeader, 0)
        Me.Controls.SetChildIndex(Me.btnAllSelect, 0)
        Me.Controls.SetChildIndex(Me.JalnorexStatusBar1, 0)
        Me.Controls.SetChildIndex(Me.uclFunction, 0)
        Me.Controls.SetChildIndex(Me.JalnorexFixGuide1, 0)
        Me.Controls.SetChildIndex(Me.pnlProjectHani, 0)
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDuplex.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.pnlProjectHani.ResumeLayout(False)
        CType(Me.txtFromProjectName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToProjectName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
