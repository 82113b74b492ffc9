<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiFwTorihikisakiFilter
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

    Friend WithEvents lblTorihikisakiJoken As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblRyakusho As ZaiFwEqualLayoutWithColon
    Friend WithEvents lblFurigana As ZaiFwEqualLayoutWithColon
    Friend WithEvents lblAddress As ZaiFwEqualLayoutWithColon
    Friend WithEvents lblTorihikisakiID As ZaiFwEqualLayoutWithColon
    Friend WithEvents lblInvoiceNumber As ZaiFwEqualLayoutWithColon
    Friend WithEvents lblTorihikiKbn As ZaiFwEqualLayoutWithColon
    Friend WithEvents txtRyakusho As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtFurigana As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtAddress As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtTorihikisakiID As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtInvoiceNumber As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents chkInvoiceNumberEmptyKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents btnClose As Jalnorex.Ixvorio.Framework.UI.JalnorexFunctionButton
    Friend WithEvents btnFilter As Jalnorex.Ixvorio.Framework.UI.JalnorexFunctionButton
    Friend WithEvents btnClear As Jalnorex.Ixvorio.Framework.UI.JalnorexFunctionButton
    Friend WithEvents pnlTorihikiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Protected Friend WithEvents optTorihikiKbn2 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optTorihikiKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optTorihikiKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlFilterClose As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents chkTorihikisakiIDEmptyKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiFwTorihikisakiFilter))
        Me.lblTorihikisakiJoken = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtRyakusho = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtFurigana = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtAddress = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtTorihikisakiID = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtInvoiceNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.chkInvoiceNumberEmptyKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.chkTorihikisakiIDEmptyKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.btnClose = New Jalnorex.Ixvorio.Framework.UI.JalnorexFunctionButton()
        Me.btnFilter = New Jalnorex.Ixvorio.Framework.UI.JalnorexFunctionButton()
        Me.btnClear = New Jalnorex.Ixvorio.Framework.UI.JalnorexFunctionButton()
        Me.pnlTorihikiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optTorihikiKbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optTorihikiKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optTorihikiKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlFilterClose = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblTorihikiKbn = New ZaiFwEqualLayoutWithColon()
        Me.lblInvoiceNumber = New ZaiFwEqualLayoutWithColon()
        Me.lblTorihikisakiID = New ZaiFwEqualLayoutWithColon()
        Me.lblAddress = New ZaiFwEqualLayoutWithColon()
        Me.lblFurigana = New ZaiFwEqualLayoutWithColon()
        Me.lblRyakusho = New ZaiFwEqualLayoutWithColon()
        CType(Me.txtRyakusho, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFurigana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTorihikisakiID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInvoiceNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkInvoiceNumberEmptyKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTorihikisakiIDEmptyKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTorihikiKbn.SuspendLayout()
        Me.pnlFilterClose.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTorihikisakiJoken
        '
        Me.lblTorihikisakiJoken.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTorihikisakiJoken.JustifyFull = True
        Me.lblTorihikisakiJoken.Location = New System.Drawing.Point(12, 16)
        Me.lblTorihikisakiJoken.Name = "lblTorihikisakiJoken"
        Me.lblTorihikisakiJoken.Size = New System.Drawing.Size(474, 16)
        Me.lblTorihikisakiJoken.TabIndex = 0
        Me.lblTorihikisakiJoken.Text = "絞込条件(入力した条件にすべて該当するデータを表示します。)"
        '
        'txtRyakusho
        '
        Me.txtRyakusho.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
        Me.txtRyakusho.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtRyakusho.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRyakusho.HighlightText = True
        Me.txtRyakusho.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRyakusho.Location = New System.Drawing.Point(172, 43)
        Me.txtRyakusho.MaxLength = 36
        Me.txtRyakusho.Name = "txtRyakusho"
        Me.txtRyakusho.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRyakusho.Size = New System.Drawing.Size(296, 20)
        Me.txtRyakusho.TabIndex = 1
        '
        'txtFurigana
        '
        Me.txtFurigana.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
        Me.txtFurigana.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFurigana.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFurigana.Format = "H"
        Me.txtFurigana.HighlightText = True
        Me.txtFurigana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtFurigana.Location = New System.Drawing.Point(172, 67)
        Me.txtFurigana.MaxLength = 36
        Me.txtFurigana.Name = "txtFurigana"
        Me.txtFurigana.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFurigana.Size = New System.Drawing.Size(296, 20)
        Me.txtFurigana.TabIndex = 2
        '
        'txtAddress
        '
        Me.txtAddress.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
        Me.txtAddress.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtAddress.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtAddress.HighlightText = True
        Me.txtAddress.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtAddress.Location = New System.Drawing.Point(172, 91)
        Me.txtAddress.MaxLength = 36
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtAddress.Size = New System.Drawing.Size(296, 20)
        Me.txtAddress.TabIndex = 3
        '
        'txtTorihikisakiID
        '
        Me.txtTorihikisakiID.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
        Me.txtTorihikisakiID.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTorihikisakiID.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTorihikisakiID.HighlightText = True
        Me.txtTorihikisakiID.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTorihikisakiID.Location = New System.Drawing.Point(172, 115)
        Me.txtTorihikisakiID.MaxLength = 36
        Me.txtTorihikisakiID.Name = "txtTorihikisakiID"
        Me.txtTorihikisakiID.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTorihikisakiID.Size = New System.Drawing.Size(161, 20)
        Me.txtTorihikisakiID.TabIndex = 4
        '
        'txtInvoiceNumber
        '
        Me.txtInvoiceNumber.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
        Me.txtInvoiceNumber.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtInvoiceNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtInvoiceNumber.HighlightText = True
        Me.txtInvoiceNumber.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtInvoiceNumber.Location = New System.Drawing.Point(172, 140)
        Me.txtInvoiceNumber.MaxLength = 36
        Me.txtInvoiceNumber.Name = "txtInvoiceNumber"
        Me.txtInvoiceNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtInvoiceNumber.Size = New System.Drawing.Size(161, 20)
        Me.txtInvoiceNumber.TabIndex = 6
        '
        'chkInvoiceNumberEmptyKbn
        '
        Me.chkInvoiceNumberEmptyKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkInvoiceNumberEmptyKbn.Location = New System.Drawing.Point(343, 143)
        Me.chkInvoiceNumberEmptyKbn.Name = "chkInvoiceNumberEmptyKbn"
        Me.chkInvoiceNumberEmptyKbn.Size = New System.Drawing.Size(81, 17)
        Me.chkInvoiceNumberEmptyKbn.TabIndex = 7
        Me.chkInvoiceNumberEmptyKbn.Text = "未設定のみ"
        '
        'chkTorihikisakiIDEmptyKbn
        '
        Me.chkTorihikisakiIDEmptyKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkTorihikisakiIDEmptyKbn.Location = New System.Drawing.Point(343, 119)
        Me.chkTorihikisakiIDEmptyKbn.Name = "chkTorihikisakiIDEmptyKbn"
        Me.chkTorihikisakiIDEmptyKbn.Size = New System.Drawing.Size(81, 15)
        Me.chkTorihikisakiIDEmptyKbn.TabIndex = 5
        Me.chkTorihikisakiIDEmptyKbn.Text = "未設定のみ"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.ExecuteEnterClick = False
        Me.btnClose.FunctionButtonText = "閉じる"
        Me.btnClose.FunctionImage = CType(resources.GetObject("btnClose.FunctionImage"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(98, 3)
        Me.btnClose.MoveShiftEnter = True
        Me.btnClose.Name = "btnClose"
        Me.btnClose.ShiftButtonText = Nothing
        Me.btnClose.ShiftImage = Nothing
        Me.btnClose.Size = New System.Drawing.Size(88, 31)
        Me.btnClose.TabIndex = 11
        Me.btnClose.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnFilter
        '
        Me.btnFilter.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFilter.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnFilter.ExecuteEnterClick = False
        Me.btnFilter.FunctionButtonText = "絞込"
        Me.btnFilter.FunctionImage = CType(resources.GetObject("btnFilter.FunctionImage"), System.Drawing.Image)
        Me.btnFilter.Location = New System.Drawing.Point(3, 3)
        Me.btnFilter.MoveShiftEnter = True
        Me.btnFilter.Name = "btnFilter"
        Me.btnFilter.ShiftButtonText = Nothing
        Me.btnFilter.ShiftImage = Nothing
        Me.btnFilter.Size = New System.Drawing.Size(88, 31)
        Me.btnFilter.TabIndex = 10
        Me.btnFilter.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnClear
        '
        Me.btnClear.AcceptsFocus = False
        Me.btnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClear.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnClear.ExecuteEnterClick = False
        Me.btnClear.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClear.FunctionButtonText = "クリア"
        Me.btnClear.FunctionImage = CType(resources.GetObject("btnClear.FunctionImage"), System.Drawing.Image)
        Me.btnClear.Location = New System.Drawing.Point(34, 195)
        Me.btnClear.MoveShiftEnter = True
        Me.btnClear.Name = "btnClear"
        Me.btnClear.ShiftButtonText = Nothing
        Me.btnClear.ShiftImage = Nothing
        Me.btnClear.Size = New System.Drawing.Size(88, 31)
        Me.btnClear.TabIndex = 12
        Me.btnClear.TabStop = False
        Me.btnClear.Tag = ""
        Me.btnClear.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'pnlTorihikiKbn
        '
        Me.pnlTorihikiKbn.Controls.Add(Me.optTorihikiKbn2)
        Me.pnlTorihikiKbn.Controls.Add(Me.optTorihikiKbn1)
        Me.pnlTorihikiKbn.Controls.Add(Me.optTorihikiKbn0)
        Me.pnlTorihikiKbn.Location = New System.Drawing.Point(172, 165)
        Me.pnlTorihikiKbn.Name = "pnlTorihikiKbn"
        Me.pnlTorihikiKbn.Size = New System.Drawing.Size(233, 22)
        Me.pnlTorihikiKbn.TabIndex = 8
        '
        'optTorihikiKbn2
        '
        Me.optTorihikiKbn2.Location = New System.Drawing.Point(162, 1)
        Me.optTorihikiKbn2.Name = "optTorihikiKbn2"
        Me.optTorihikiKbn2.Size = New System.Drawing.Size(68, 20)
        Me.optTorihikiKbn2.TabIndex = 5
        Me.optTorihikiKbn2.Text = "売上のみ"
        '
        'optTorihikiKbn1
        '
        Me.optTorihikiKbn1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optTorihikiKbn1.Location = New System.Drawing.Point(76, 1)
        Me.optTorihikiKbn1.Name = "optTorihikiKbn1"
        Me.optTorihikiKbn1.Size = New System.Drawing.Size(68, 19)
        Me.optTorihikiKbn1.TabIndex = 1
        Me.optTorihikiKbn1.Text = "仕入のみ"
        '
        'optTorihikiKbn0
        '
        Me.optTorihikiKbn0.Checked = True
        Me.optTorihikiKbn0.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optTorihikiKbn0.Location = New System.Drawing.Point(4, 1)
        Me.optTorihikiKbn0.Name = "optTorihikiKbn0"
        Me.optTorihikiKbn0.Size = New System.Drawing.Size(54, 19)
        Me.optTorihikiKbn0.TabIndex = 0
        Me.optTorihikiKbn0.TabStop = True
        Me.optTorihikiKbn0.Text = "すべて"
        '
        'pnlFilterClose
        '
        Me.pnlFilterClose.Controls.Add(Me.btnFilter)
        Me.pnlFilterClose.Controls.Add(Me.btnClose)
        Me.pnlFilterClose.Location = New System.Drawing.Point(333, 190)
        Me.pnlFilterClose.Name = "pnlFilterClose"
        Me.pnlFilterClose.Size = New System.Drawing.Size(189, 37)
        Me.pnlFilterClose.TabIndex = 9
        '
        'lblTorihikiKbn
        '
        Me.lblTorihikiKbn.Location = New System.Drawing.Point(32, 166)
        Me.lblTorihikiKbn.Name = "lblTorihikiKbn"
        Me.lblTorihikiKbn.Size = New System.Drawing.Size(131, 15)
        Me.lblTorihikiKbn.TabIndex = 8
        Me.lblTorihikiKbn.TabStop = False
        Me.lblTorihikiKbn.Text = "取引区分"
        '
        'lblInvoiceNumber
        '
        Me.lblInvoiceNumber.Location = New System.Drawing.Point(32, 143)
        Me.lblInvoiceNumber.Name = "lblInvoiceNumber"
        Me.lblInvoiceNumber.Size = New System.Drawing.Size(131, 15)
        Me.lblInvoiceNumber.TabIndex = 6
        Me.lblInvoiceNumber.TabStop = False
        Me.lblInvoiceNumber.Text = "登録(法人)番号"
        '
        'lblTorihikisakiID
        '
        Me.lblTorihikisakiID.Location = New System.Drawing.Point(32, 117)
        Me.lblTorihikisakiID.Name = "lblTorihikisakiID"
        Me.lblTorihikisakiID.Size = New System.Drawing.Size(131, 18)
        Me.lblTorihikisakiID.TabIndex = 4
        Me.lblTorihikisakiID.TabStop = False
        Me.lblTorihikisakiID.Text = "取引先ID"
        '
        'lblAddress
        '
        Me.lblAddress.Location = New System.Drawing.Point(32, 91)
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.Size = New System.Drawing.Size(131, 18)
        Me.lblAddress.TabIndex = 3
        Me.lblAddress.TabStop = False
        Me.lblAddress.Text = "取引先所在地"
        '
        'lblFurigana
        '
        Me.lblFurigana.Location = New System.Drawing.Point(34, 68)
        Me.lblFurigana.Name = "lblFurigana"
        Me.lblFurigana.Size = New System.Drawing.Size(129, 15)
        Me.lblFurigana.TabIndex = 2
        Me.lblFurigana.TabStop = False
        Me.lblFurigana.Text = "フリガナ"
        '
        'lblRyakusho
        '
        Me.lblRyakusho.Location = New System.Drawing.Point(32, 43)
        Me.lblRyakusho.Name = "lblRyakusho"
        Me.lblRyakusho.Size = New System.Drawing.Size(131, 17)
        Me.lblRyakusho.TabIndex = 1
        Me.lblRyakusho.TabStop = False
        Me.lblRyakusho.Text = "取引先略称"
        '
        'frmZaiFwTorihikisakiFilter
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(530, 237)
        Me.Controls.Add(Me.pnlFilterClose)
        Me.Controls.Add(Me.pnlTorihikiKbn)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.chkTorihikisakiIDEmptyKbn)
        Me.Controls.Add(Me.chkInvoiceNumberEmptyKbn)
        Me.Controls.Add(Me.txtInvoiceNumber)
        Me.Controls.Add(Me.txtTorihikisakiID)
        Me.Controls.Add(Me.txtAddress)
        Me.Controls.Add(Me.txtFurigana)
        Me.Controls.Add(Me.txtRyakusho)
        Me.Controls.Add(Me.lblTorihikiKbn)
        Me.Controls.Add(Me.lblInvoiceNumber)
        Me.Controls.Add(Me.lblTorihikisakiID)
        Me.Controls.Add(Me.lblAddress)
        Me.Controls.Add(Me.lblFurigana)
        Me.Controls.Add(Me.lblRyakusho)
        Me.Controls.Add(Me.lblTorihikisakiJoken)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmZaiFwTorihikisakiFilter"
        Me.Text = "絞込条件指定"
        CType(Me.txtRyakusho, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFurigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTorihikisakiID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInvoiceNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkInvoiceNumberEmptyKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTorihikisakiIDEmptyKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTorihikiKbn.ResumeLayout(False)
        Me.pnlFilterClose.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
