<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiMsKakuchoHojoInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'フォームはコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.uclKamokuCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblChohyoName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlKakuchoHojo = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblKamokuName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKamokuCode = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        CType(Me.txtKamokuCode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.F12KeyText = "閉じる"
        Me.uclBaseFunction.F9KeyText = "出力指示"
        Me.uclBaseFunction.SF12KeyText = ""
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後退"
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.Location = New System.Drawing.Point(894, 584)
        Me.btnBaseAffirmation.MoveShiftEnter = False
        Me.btnBaseAffirmation.TabIndex = 8
        '
        'uclKamokuCode
        '
        Me.uclKamokuCode.Location = New System.Drawing.Point(16, 80)
        Me.uclKamokuCode.Name = "uclKamokuCode"
        Me.uclKamokuCode.Size = New System.Drawing.Size(88, 20)
        Me.uclKamokuCode.TabIndex = 2
        Me.uclKamokuCode.TabStop = False
        Me.uclKamokuCode.Text = "科目コード"
        '
        'lblChohyoName
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblChohyoName.Appearance = Appearance1
        Me.lblChohyoName.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChohyoName.Location = New System.Drawing.Point(16, 48)
        Me.lblChohyoName.Name = "lblChohyoName"
        Me.lblChohyoName.Size = New System.Drawing.Size(584, 20)
        Me.lblChohyoName.TabIndex = 1
        '
        'pnlKakuchoHojo
        '
        Me.pnlKakuchoHojo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlKakuchoHojo.Location = New System.Drawing.Point(16, 112)
        Me.pnlKakuchoHojo.Name = "pnlKakuchoHojo"
        Me.pnlKakuchoHojo.Size = New System.Drawing.Size(988, 432)
        Me.pnlKakuchoHojo.TabIndex = 7
        '
        'lblKamokuName
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKamokuName.Appearance = Appearance2
        Me.lblKamokuName.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKamokuName.Location = New System.Drawing.Point(160, 80)
        Me.lblKamokuName.Name = "lblKamokuName"
        Me.lblKamokuName.Size = New System.Drawing.Size(136, 20)
        Me.lblKamokuName.TabIndex = 9
        '
        'txtKamokuCode
        '
        Me.txtKamokuCode.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKamokuCode.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKamokuCode.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKamokuCode.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKamokuCode.Location = New System.Drawing.Point(112, 80)
        Me.txtKamokuCode.Name = "txtKamokuCode"
        Me.txtKamokuCode.ReadOnly = True
        Me.txtKamokuCode.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKamokuCode.Size = New System.Drawing.Size(40, 20)
        Me.txtKamokuCode.TabIndex = 95
        Me.txtKamokuCode.TabStop = False
        '
        'frmZaiMsKakuchoHojoInput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.lblKamokuName)
        Me.Controls.Add(Me.lblChohyoName)
        Me.Controls.Add(Me.uclKamokuCode)
        Me.Controls.Add(Me.pnlKakuchoHojo)
        Me.Controls.Add(Me.txtKamokuCode)
        Me.IsModalDialog = True
        Me.Name = "frmZaiMsKakuchoHojoInput"
        Me.Text = "拡張補助"
        Me.Controls.SetChildIndex(Me.txtKamokuCode, 0)
        Me.Controls.SetChildIndex(Me.pnlKakuchoHojo, 0)
        Me.Controls.SetChildIndex(Me.uclKamokuCode, 0)
        Me.Controls.SetChildIndex(Me.lblChohyoName, 0)
        Me.Controls.SetChildIndex(Me.lblKamokuName, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        CType(Me.txtKamokuCode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlKakuchoHojo As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents lblChohyoName As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKamokuName As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

    Friend WithEvents txtKamokuCode As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents uclKamokuCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
End Class
