Partial Class frmZaiPjYosanOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Private WithEvents pnlKingakuTanni As Framework.UI.JalnorexPanel
    Private WithEvents optKingakuTanni0 As Framework.UI.JalnorexRadioButton
    Private WithEvents optKingakuTanni1 As Framework.UI.JalnorexRadioButton
    Private WithEvents uclKingakuTanni As Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents uclBumonHanni As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblFromTo As Framework.UI.JalnorexLabel
    Friend WithEvents txtFromProjectName As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtToProjectName As Framework.UI.JalnorexTextEditor
    Friend WithEvents uclToProjectCode As Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents pnlProjectHanni As Framework.UI.JalnorexPanel
    Friend WithEvents uclFromProjectCode As Zai.Fw.UI.ZaiFwBumonIDTextEditor

    ''' <summary>
    ''' Windows フォーム デザイナーで必要なメソッドです。
    ''' コード エディターを使用してこのメソッドの内容を変更しないでください。
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.pnlKingakuTanni = New Framework.UI.JalnorexPanel
        Me.optKingakuTanni0 = New Framework.UI.JalnorexRadioButton
        Me.optKingakuTanni1 = New Framework.UI.JalnorexRadioButton
        Me.uclKingakuTanni = New Fw.UI.ZaiFwEqualLayoutWithColon
        Me.txtFromProjectName = New Framework.UI.JalnorexTextEditor
        Me.txtToProjectName = New Framework.UI.JalnorexTextEditor
        Me.uclToProjectCode = New Fw.UI.ZaiFwBumonIDTextEditor
        Me.lblFromTo = New Framework.UI.JalnorexLabel
        Me.uclBumonHanni = New Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlProjectHanni = New Framework.UI.JalnorexPanel
        Me.uclFromProjectCode = New Fw.UI.ZaiFwBumonIDTextEditor
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDuplex.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        Me.pnlKingakuTanni.SuspendLayout()
        CType(Me.txtFromProjectName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToProjectName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlProjectHanni.SuspendLayout()
        Me.SuspendLayout()
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Size = New System.Drawing.Size(524, 152)
        Me.JalnorexPanel2.TabIndex = 7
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
        Me.pnlPrintShurui.Location = New System.Drawing.Point(4, 464)
        Me.pnlPrintShurui.TabStop = False
        Me.pnlPrintShurui.Visible = False
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Enabled = False
        Me.pnlDuplex.Location = New System.Drawing.Point(4, 492)
        Me.pnlDuplex.TabStop = False
        Me.pnlDuplex.Visible = False
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Location = New System.Drawing.Point(5, 176)
        Me.JalnorexPanel1.TabIndex = 2
        '
        'uclFunction
        '
        Me.uclFunction.SF12KeyText = "全終了"
        Me.uclFunction.SF2KeyText = "案内前進"
        Me.uclFunction.SF3KeyText = "案内後退"
        '
        'uclHeader
        '
        Me.uclHeader.IsDisplayBtnTodokede = True
        '
        'pnlKingakuTanni
        '
        Me.pnlKingakuTanni.Controls.Add(Me.optKingakuTanni0)
        Me.pnlKingakuTanni.Controls.Add(Me.optKingakuTanni1)
        Me.pnlKingakuTanni.Controls.Add(Me.uclKingakuTanni)
        Me.pnlKingakuTanni.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlKingakuTanni.Location = New System.Drawing.Point(5, 212)
        Me.pnlKingakuTanni.Name = "pnlKingakuTanni"
        Me.pnlKingakuTanni.Size = New System.Drawing.Size(480, 28)
        Me.pnlKingakuTanni.TabIndex = 3
        Me.pnlKingakuTanni.TabStop = True
        '
        'optKingakuTanni0
        '
        Me.optKingakuTanni0.Checked = True
        Me.optKingakuTanni0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKingakuTanni0.Location = New System.Drawing.Point(132, 3)
        Me.optKingakuTanni0.Name = "optKingakuTanni0"
        Me.optKingakuTanni0.Size = New System.Drawing.Size(33, 24)
        Me.optKingakuTanni0.TabIndex = 5
        Me.optKingakuTanni0.TabStop = True
        Me.optKingakuTanni0.Text = "円"
        '
        'optKingakuTanni1
        '
        Me.optKingakuTanni1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKingakuTanni1.Location = New System.Drawing.Point(216, 3)
        Me.optKingakuTanni1.Name = "optKingakuTanni1"
        Me.optKingakuTanni1.Size = New System.Drawing.Size(56, 24)
        Me.optKingakuTanni1.TabIndex = 6
        Me.optKingakuTanni1.Text = "千円"
        '
        'uclKingakuTanni
        '
        Me.uclKingakuTanni.Location = New System.Drawing.Point(4, 3)
        Me.uclKingakuTanni.Name = "uclKingakuTanni"
        Me.uclKingakuTanni.Size = New System.Drawing.Size(125, 24)
        Me.uclKingakuTanni.TabIndex = 20
        Me.uclKingakuTanni.TabStop = False
        Me.uclKingakuTanni.Text = "金額単位"
        '
        'txtFromProjectName
        '
        Me.txtFromProjectName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFromProjectName.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtFromProjectName.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFromProjectName.Location = New System.Drawing.Point(171, 4)
        Me.txtFromProjectName.Name = "txtFromProjectName"
        Me.txtFromProjectName.ReadOnly = True
        Me.txtFromProjectName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFromProjectName.Size = New System.Drawing.Size(164, 20)
        Me.txtFromProjectName.TabIndex = 8
        Me.txtFromProjectName.TabStop = False
        Me.txtFromProjectName.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'txtToProjectName
        '
        Me.txtToProjectName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtToProjectName.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtToProjectName.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtToProjectName.Location = New System.Drawing.Point(403, 4)
        Me.txtToProjectName.Name = "txtToProjectName"
        Me.txtToProjectName.ReadOnly = True
        Me.txtToProjectName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtToProjectName.Size = New System.Drawing.Size(164, 20)
        Me.txtToProjectName.TabIndex = 10
        Me.txtToProjectName.TabStop = False
        Me.txtToProjectName.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'uclToProjectCode
        '
        Me.uclToProjectCode.BumonLevel = 0
        Me.uclToProjectCode.GuideData = Nothing
        Me.uclToProjectCode.IsHasseiBumon = False
        Me.uclToProjectCode.IsKyotsuhiBumon = False
        Me.uclToProjectCode.IsNinniShukeisaki = False
        Me.uclToProjectCode.IsProject = True
        Me.uclToProjectCode.Location = New System.Drawing.Point(364, 4)
        Me.uclToProjectCode.MessageID = "Zai_Err_ProjectCode"
        Me.uclToProjectCode.Modified = False
        Me.uclToProjectCode.Name = "uclToProjectCode"
        Me.uclToProjectCode.Size = New System.Drawing.Size(40, 20)
        Me.uclToProjectCode.TabIndex = 9
        '
        'lblFromTo
        '
        appearance1.TextVAlignAsString = "Middle"
        Me.lblFromTo.Appearance = appearance1
        Me.lblFromTo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFromTo.Location = New System.Drawing.Point(342, 3)
        Me.lblFromTo.Name = "lblFromTo"
        Me.lblFromTo.Size = New System.Drawing.Size(20, 20)
        Me.lblFromTo.TabIndex = 19
        Me.lblFromTo.Text = "～"
        '
        'uclBumonHanni
        '
        Me.uclBumonHanni.Location = New System.Drawing.Point(4, 3)
        Me.uclBumonHanni.Name = "uclBumonHanni"
        Me.uclBumonHanni.Size = New System.Drawing.Size(125, 24)
        Me.uclBumonHanni.TabIndex = 5
        Me.uclBumonHanni.TabStop = False
        Me.uclBumonHanni.Text = "プロジェクト範囲"
        '
        'pnlProjectHanni
        '
        Me.pnlProjectHanni.Controls.Add(Me.uclBumonHanni)
        Me.pnlProjectHanni.Controls.Add(Me.txtFromProjectName)
        Me.pnlProjectHanni.Controls.Add(Me.uclToProjectCode)
        Me.pnlProjectHanni.Controls.Add(Me.lblFromTo)
        Me.pnlProjectHanni.Controls.Add(Me.txtToProjectName)
        Me.pnlProjectHanni.Controls.Add(Me.uclFromProjectCode)
        Me.pnlProjectHanni.Location = New System.Drawing.Point(5, 247)
        Me.pnlProjectHanni.Name = "pnlProjectHanni"
        Me.pnlProjectHanni.Size = New System.Drawing.Size(584, 28)
        Me.pnlProjectHanni.TabIndex = 4
        '
        'uclFromProjectCode
        '
        Me.uclFromProjectCode.BumonLevel = 0
        Me.uclFromProjectCode.GuideData = Nothing
        Me.uclFromProjectCode.IsHasseiBumon = False
        Me.uclFromProjectCode.IsKyotsuhiBumon = False
        Me.uclFromProjectCode.IsNinniShukeisaki = False
        Me.uclFromProjectCode.IsProject = True
        Me.uclFromProjectCode.Location = New System.Drawing.Point(136, 4)
        Me.uclFromProjectCode.MessageID = "Zai_Err_ProjectCode"
        Me.uclFromProjectCode.Modified = False
        Me.uclFromProjectCode.Name = "uclFromProjectCode"
        Me.uclFromProjectCode.Size = New System.Drawing.Size(40, 20)
        Me.uclFromProjectCode.TabIndex = 7
        '
        'frmZaiPjYosanOutput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlProjectHanni)
        Me.Controls.Add(Me.pnlKingakuTanni)
        Me.Etc1Caption = "部数"
        Me.Etc1Visible = True
        Me.GroupCode = New String() {"PjYosan"}
        Me.HikaeVisible = False
        Me.JimushoHikaeVisible = False
        Me.JumenVisible = False
        Me.Name = "frmZaiPjYosanOutput"
        Me.OutputOrderDirection = Jalnorex.Ixvorio.Framework.Report.Engine.frmFwkPrintShijiBase.Direction.OUTPUT_ORDER_DESC
        Me.TeishutsuVisible = False
        Me.Text = "プロジェクト予算額一覧表出力"
        Me.Controls.SetChildIndex(Me.pnlKingakuTanni, 0)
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
        Me.Controls.SetChildIndex(Me.pnlProjectHanni, 0)
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDuplex.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.pnlKingakuTanni.ResumeLayout(False)
        CType(Me.txtFromProjectName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToProjectName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlProjectHanni.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
