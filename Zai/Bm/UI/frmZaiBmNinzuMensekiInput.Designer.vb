<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiBmNinzuMensekiInput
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

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim SheetToolTipDataCollection1 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiBmNinzuMensekiInput))
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.dgdBumonNinzuMenseki = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtBumonNinzuMenseki = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx()
        Me.gpbSetteiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optSetteiKbn3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optSetteiKbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optSetteiKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbAutoTenkiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optAutoTenkiKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optAutoTenkiKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optCursorIdoSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optCursorIdoSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlCursorIdoSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclCursorIdoSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.dgdBumonNinzuMenseki.SuspendLayout()
        CType(Me.shtBumonNinzuMenseki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbSetteiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSetteiKbn.SuspendLayout()
        CType(Me.gpbAutoTenkiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbAutoTenkiKbn.SuspendLayout()
        Me.pnlCursorIdoSettei.SuspendLayout()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.F9KeyText = "出力指示"
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後退"
        Me.uclBaseFunction.SF8KeyText = "行複写"
        Me.uclBaseFunction.SF9KeyText = "一括ｸﾘｱ"
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.MoveShiftEnter = False
        Me.btnBaseAffirmation.TabIndex = 4
        '
        'dgdBumonNinzuMenseki
        '
        Me.dgdBumonNinzuMenseki.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgdBumonNinzuMenseki.Controls.Add(Me.shtBumonNinzuMenseki)
        Me.dgdBumonNinzuMenseki.KeepHighlighted = False
        Me.dgdBumonNinzuMenseki.Location = New System.Drawing.Point(16, 112)
        Me.dgdBumonNinzuMenseki.Name = "dgdBumonNinzuMenseki"
        Me.dgdBumonNinzuMenseki.ShowTabs = False
        Me.dgdBumonNinzuMenseki.Size = New System.Drawing.Size(985, 421)
        Me.dgdBumonNinzuMenseki.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdBumonNinzuMenseki.TabIndex = 3
        '
        'shtBumonNinzuMenseki
        '
        Me.shtBumonNinzuMenseki.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtBumonNinzuMenseki.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.shtBumonNinzuMenseki.Data = CType(resources.GetObject("shtBumonNinzuMenseki.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtBumonNinzuMenseki.HelpKind = Framework.Data.FwkConst.SheetHelpKind.KeepCaption
        Me.shtBumonNinzuMenseki.HoldBackColor = System.Drawing.Color.Empty
        Me.shtBumonNinzuMenseki.HoldForeColor = System.Drawing.Color.Empty
        Me.shtBumonNinzuMenseki.Location = New System.Drawing.Point(2, 2)
        Me.shtBumonNinzuMenseki.Name = "shtBumonNinzuMenseki"
        Me.shtBumonNinzuMenseki.Size = New System.Drawing.Size(964, 400)
        Me.shtBumonNinzuMenseki.TabIndex = 3
        Me.shtBumonNinzuMenseki.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'gpbSetteiKbn
        '
        Me.gpbSetteiKbn.Controls.Add(Me.optSetteiKbn3)
        Me.gpbSetteiKbn.Controls.Add(Me.optSetteiKbn2)
        Me.gpbSetteiKbn.Controls.Add(Me.optSetteiKbn1)
        Me.gpbSetteiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance21.ForeColor = System.Drawing.Color.Blue
        Me.gpbSetteiKbn.HeaderAppearance = Appearance21
        Me.gpbSetteiKbn.Location = New System.Drawing.Point(16, 48)
        Me.gpbSetteiKbn.Name = "gpbSetteiKbn"
        Me.gpbSetteiKbn.Size = New System.Drawing.Size(272, 56)
        Me.gpbSetteiKbn.TabIndex = 0
        Me.gpbSetteiKbn.Text = "設定情報"
        '
        'optSetteiKbn3
        '
        Me.optSetteiKbn3.Location = New System.Drawing.Point(208, 24)
        Me.optSetteiKbn3.Name = "optSetteiKbn3"
        Me.optSetteiKbn3.Size = New System.Drawing.Size(56, 20)
        Me.optSetteiKbn3.TabIndex = 2
        Me.optSetteiKbn3.TabStop = True
        Me.optSetteiKbn3.Text = "面積"
        '
        'optSetteiKbn2
        '
        Me.optSetteiKbn2.Location = New System.Drawing.Point(112, 24)
        Me.optSetteiKbn2.Name = "optSetteiKbn2"
        Me.optSetteiKbn2.Size = New System.Drawing.Size(88, 20)
        Me.optSetteiKbn2.TabIndex = 1
        Me.optSetteiKbn2.TabStop = True
        Me.optSetteiKbn2.Text = "製造人数"
        '
        'optSetteiKbn1
        '
        Me.optSetteiKbn1.Checked = True
        Me.optSetteiKbn1.Location = New System.Drawing.Point(16, 24)
        Me.optSetteiKbn1.Name = "optSetteiKbn1"
        Me.optSetteiKbn1.Size = New System.Drawing.Size(88, 20)
        Me.optSetteiKbn1.TabIndex = 0
        Me.optSetteiKbn1.TabStop = True
        Me.optSetteiKbn1.Text = "営業人数"
        '
        'gpbAutoTenkiKbn
        '
        Me.gpbAutoTenkiKbn.Controls.Add(Me.optAutoTenkiKbn1)
        Me.gpbAutoTenkiKbn.Controls.Add(Me.optAutoTenkiKbn0)
        Me.gpbAutoTenkiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance22.ForeColor = System.Drawing.Color.Blue
        Me.gpbAutoTenkiKbn.HeaderAppearance = Appearance22
        Me.gpbAutoTenkiKbn.Location = New System.Drawing.Point(320, 48)
        Me.gpbAutoTenkiKbn.Name = "gpbAutoTenkiKbn"
        Me.gpbAutoTenkiKbn.Size = New System.Drawing.Size(184, 56)
        Me.gpbAutoTenkiKbn.TabIndex = 1
        Me.gpbAutoTenkiKbn.Text = "翌月以降への自動転記"
        '
        'optAutoTenkiKbn1
        '
        Me.optAutoTenkiKbn1.Location = New System.Drawing.Point(96, 24)
        Me.optAutoTenkiKbn1.Name = "optAutoTenkiKbn1"
        Me.optAutoTenkiKbn1.Size = New System.Drawing.Size(56, 20)
        Me.optAutoTenkiKbn1.TabIndex = 1
        Me.optAutoTenkiKbn1.TabStop = True
        Me.optAutoTenkiKbn1.Text = "する"
        '
        'optAutoTenkiKbn0
        '
        Me.optAutoTenkiKbn0.Checked = True
        Me.optAutoTenkiKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optAutoTenkiKbn0.Name = "optAutoTenkiKbn0"
        Me.optAutoTenkiKbn0.Size = New System.Drawing.Size(64, 20)
        Me.optAutoTenkiKbn0.TabIndex = 0
        Me.optAutoTenkiKbn0.TabStop = True
        Me.optAutoTenkiKbn0.Text = "しない"
        '
        'optCursorIdoSettei0
        '
        Me.optCursorIdoSettei0.Checked = True
        Me.optCursorIdoSettei0.Location = New System.Drawing.Point(8, 0)
        Me.optCursorIdoSettei0.Name = "optCursorIdoSettei0"
        Me.optCursorIdoSettei0.Size = New System.Drawing.Size(72, 20)
        Me.optCursorIdoSettei0.TabIndex = 0
        Me.optCursorIdoSettei0.TabStop = True
        Me.optCursorIdoSettei0.Text = "横移動"
        '
        'optCursorIdoSettei1
        '
        Me.optCursorIdoSettei1.Location = New System.Drawing.Point(88, 0)
        Me.optCursorIdoSettei1.Name = "optCursorIdoSettei1"
        Me.optCursorIdoSettei1.Size = New System.Drawing.Size(72, 20)
        Me.optCursorIdoSettei1.TabIndex = 1
        Me.optCursorIdoSettei1.Text = "縦移動"
        '
        'pnlCursorIdoSettei
        '
        Me.pnlCursorIdoSettei.Controls.Add(Me.optCursorIdoSettei1)
        Me.pnlCursorIdoSettei.Controls.Add(Me.optCursorIdoSettei0)
        Me.pnlCursorIdoSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlCursorIdoSettei.Location = New System.Drawing.Point(792, 80)
        Me.pnlCursorIdoSettei.Name = "pnlCursorIdoSettei"
        Me.pnlCursorIdoSettei.Size = New System.Drawing.Size(168, 20)
        Me.pnlCursorIdoSettei.TabIndex = 2
        '
        'uclCursorIdoSettei
        '
        Me.uclCursorIdoSettei.Location = New System.Drawing.Point(640, 80)
        Me.uclCursorIdoSettei.Name = "uclCursorIdoSettei"
        Me.uclCursorIdoSettei.Size = New System.Drawing.Size(152, 20)
        Me.uclCursorIdoSettei.TabIndex = 61
        Me.uclCursorIdoSettei.TabStop = False
        Me.uclCursorIdoSettei.Text = "カーソル移動設定"
        '
        'frmZaiBmNinzuMensekiInput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.uclCursorIdoSettei)
        Me.Controls.Add(Me.pnlCursorIdoSettei)
        Me.Controls.Add(Me.gpbSetteiKbn)
        Me.Controls.Add(Me.dgdBumonNinzuMenseki)
        Me.Controls.Add(Me.gpbAutoTenkiKbn)
        Me.Name = "frmZaiBmNinzuMensekiInput"
        Me.Text = "部門別人数・面積登録・訂正"
        Me.UseExclusion = True
        Me.UsePastNoEdit = True
        Me.Controls.SetChildIndex(Me.gpbAutoTenkiKbn, 0)
        Me.Controls.SetChildIndex(Me.dgdBumonNinzuMenseki, 0)
        Me.Controls.SetChildIndex(Me.gpbSetteiKbn, 0)
        Me.Controls.SetChildIndex(Me.pnlCursorIdoSettei, 0)
        Me.Controls.SetChildIndex(Me.uclCursorIdoSettei, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.dgdBumonNinzuMenseki.ResumeLayout(False)
        CType(Me.shtBumonNinzuMenseki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbSetteiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSetteiKbn.ResumeLayout(False)
        CType(Me.gpbAutoTenkiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbAutoTenkiKbn.ResumeLayout(False)
        Me.pnlCursorIdoSettei.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgdBumonNinzuMenseki As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents shtBumonNinzuMenseki As Framework.UI.JalnorexSheetEx
    Friend WithEvents gpbSetteiKbn As Framework.UI.JalnorexGroupBox
    Friend WithEvents optSetteiKbn3 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optSetteiKbn2 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optSetteiKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbAutoTenkiKbn As Framework.UI.JalnorexGroupBox
    Friend WithEvents optAutoTenkiKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optAutoTenkiKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optCursorIdoSettei0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optCursorIdoSettei1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclCursorIdoSettei As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlCursorIdoSettei As Framework.UI.JalnorexPanel

End Class
