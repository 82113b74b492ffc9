<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiMsPrintYoyakuInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnUp As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents btnDown As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents dgdPrintYoyakuInput As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents optCursorIdoSettei1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optCursorIdoSettei0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclCursorIdoSettei As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlCursorIdoSettei As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents shtPrintYoyakuInput As Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmZaiMsPrintYoyakuInput))
        Me.dgdPrintYoyakuInput = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtPrintYoyakuInput = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx()
        Me.btnUp = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.btnDown = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.pnlCursorIdoSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optCursorIdoSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optCursorIdoSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclCursorIdoSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.dgdPrintYoyakuInput.SuspendLayout()
        CType(Me.shtPrintYoyakuInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCursorIdoSettei.SuspendLayout()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        Me.uclBaseHeader.Name = "uclBaseHeader"
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.F2KeyText = "上移動"
        Me.uclBaseFunction.F3KeyText = "下移動"
        Me.uclBaseFunction.F6KeyText = "出力様式"
        Me.uclBaseFunction.Name = "uclBaseFunction"
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後退"
        Me.uclBaseFunction.SF9KeyText = "一括ｸﾘｱ"
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.MoveShiftEnter = True
        Me.btnBaseAffirmation.Name = "btnBaseAffirmation"
        '
        'staBaseStatusBar
        '
        Me.staBaseStatusBar.Name = "staBaseStatusBar"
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
        'dgdPrintYoyakuInput
        '
        Me.dgdPrintYoyakuInput.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdPrintYoyakuInput.Controls.Add(Me.shtPrintYoyakuInput)
        Me.dgdPrintYoyakuInput.KeepHighlighted = False
        Me.dgdPrintYoyakuInput.Location = New System.Drawing.Point(72, 70)
        Me.dgdPrintYoyakuInput.Name = "dgdPrintYoyakuInput"
        Me.dgdPrintYoyakuInput.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdPrintYoyakuInput.ScrollBarStyle = GrapeCity.Win.ElTabelle.ScrollBarStyle.Flat
        Me.dgdPrintYoyakuInput.ShowTabs = False
        Me.dgdPrintYoyakuInput.Size = New System.Drawing.Size(811, 484)
        Me.dgdPrintYoyakuInput.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdPrintYoyakuInput.TabIndex = 1
        Me.dgdPrintYoyakuInput.TabStyle = GrapeCity.Win.ElTabelle.TabStyle.Outlook
        '
        'shtPrintYoyakuInput
        '
        Me.shtPrintYoyakuInput.CellsStyle = GrapeCity.Win.ElTabelle.VisualStyle.Excel2007
        Me.shtPrintYoyakuInput.Data = CType(resources.GetObject("shtPrintYoyakuInput.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtPrintYoyakuInput.DisabledBackColor = System.Drawing.Color.Empty
        Me.shtPrintYoyakuInput.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.SheetHelpKind.CODE_NAME
        Me.shtPrintYoyakuInput.HoldBackColor = System.Drawing.Color.Empty
        Me.shtPrintYoyakuInput.HoldForeColor = System.Drawing.Color.Empty
        Me.shtPrintYoyakuInput.Location = New System.Drawing.Point(2, 2)
        Me.shtPrintYoyakuInput.MaxColumns = 14
        Me.shtPrintYoyakuInput.MaxRows = 1
        Me.shtPrintYoyakuInput.Name = "shtPrintYoyakuInput"
        Me.shtPrintYoyakuInput.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.NoneSelectable
        Me.shtPrintYoyakuInput.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.SingleRange
        Me.shtPrintYoyakuInput.Size = New System.Drawing.Size(790, 480)
        Me.shtPrintYoyakuInput.TabIndex = 0
        Me.shtPrintYoyakuInput.Text = "Sheet1"
        '
        'btnUp
        '
        Me.btnUp.Location = New System.Drawing.Point(896, 269)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(70, 30)
        Me.btnUp.TabIndex = 11
        Me.btnUp.Text = "↑"
        '
        'btnDown
        '
        Me.btnDown.Location = New System.Drawing.Point(896, 316)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(70, 30)
        Me.btnDown.TabIndex = 12
        Me.btnDown.Text = "↓"
        '
        'pnlCursorIdoSettei
        '
        Me.pnlCursorIdoSettei.Controls.Add(Me.optCursorIdoSettei1)
        Me.pnlCursorIdoSettei.Controls.Add(Me.optCursorIdoSettei0)
        Me.pnlCursorIdoSettei.Location = New System.Drawing.Point(712, 43)
        Me.pnlCursorIdoSettei.Name = "pnlCursorIdoSettei"
        Me.pnlCursorIdoSettei.Size = New System.Drawing.Size(168, 20)
        Me.pnlCursorIdoSettei.TabIndex = 0
        '
        'optCursorIdoSettei1
        '
        Me.optCursorIdoSettei1.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optCursorIdoSettei1.Location = New System.Drawing.Point(88, 0)
        Me.optCursorIdoSettei1.Name = "optCursorIdoSettei1"
        Me.optCursorIdoSettei1.Size = New System.Drawing.Size(72, 20)
        Me.optCursorIdoSettei1.TabIndex = 1
        Me.optCursorIdoSettei1.Text = "縦移動"
        '
        'optCursorIdoSettei0
        '
        Me.optCursorIdoSettei0.Checked = True
        Me.optCursorIdoSettei0.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optCursorIdoSettei0.Location = New System.Drawing.Point(8, 0)
        Me.optCursorIdoSettei0.Name = "optCursorIdoSettei0"
        Me.optCursorIdoSettei0.Size = New System.Drawing.Size(72, 20)
        Me.optCursorIdoSettei0.TabIndex = 0
        Me.optCursorIdoSettei0.TabStop = True
        Me.optCursorIdoSettei0.Text = "横移動"
        '
        'uclCursorIdoSettei
        '
        Me.uclCursorIdoSettei.Location = New System.Drawing.Point(579, 45)
        Me.uclCursorIdoSettei.Name = "uclCursorIdoSettei"
        Me.uclCursorIdoSettei.Size = New System.Drawing.Size(128, 16)
        Me.uclCursorIdoSettei.TabIndex = 74
        Me.uclCursorIdoSettei.TabStop = False
        Me.uclCursorIdoSettei.Text = "カーソル移動設定"
        '
        'frmZaiMsPrintYoyakuInput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.uclCursorIdoSettei)
        Me.Controls.Add(Me.pnlCursorIdoSettei)
        Me.Controls.Add(Me.btnDown)
        Me.Controls.Add(Me.btnUp)
        Me.Controls.Add(Me.dgdPrintYoyakuInput)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "frmZaiMsPrintYoyakuInput"
        Me.Text = "印刷予約登録・訂正"
        Me.UseExclusion = True
        Me.Controls.SetChildIndex(Me.dgdPrintYoyakuInput, 0)
        Me.Controls.SetChildIndex(Me.btnUp, 0)
        Me.Controls.SetChildIndex(Me.btnDown, 0)
        Me.Controls.SetChildIndex(Me.pnlCursorIdoSettei, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.uclCursorIdoSettei, 0)
        Me.dgdPrintYoyakuInput.ResumeLayout(False)
        CType(Me.shtPrintYoyakuInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCursorIdoSettei.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
