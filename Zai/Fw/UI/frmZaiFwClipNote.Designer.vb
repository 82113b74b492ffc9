<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiFwClipNote
    Inherits System.Windows.Forms.Form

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

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiFwClipNote))
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.pnlHedder = New Framework.UI.JalnorexPanel()
        Me.pnlClose = New Framework.UI.JalnorexPanel()
        Me.picClose = New Framework.UI.JalnorexPictureBox()
        Me.pnlTitle = New Framework.UI.JalnorexPanel()
        Me.lblTitle = New Framework.UI.JalnorexLabel()
        Me.txtTitle = New Framework.UI.JalnorexTextEditor()
        Me.pnlNote = New Framework.UI.JalnorexPanel()
        Me.btnTitleChange = New Framework.UI.JalnorexFunctionButton()
        Me.btnHagasu = New Framework.UI.JalnorexFunctionButton()
        Me.btnEntry = New Framework.UI.JalnorexFunctionButton()
        Me.txtNote = New Framework.UI.JalnorexMultiLineTextBox()
        Me.picAdjuster = New Framework.UI.JalnorexPictureBox()
        Me.pnlColor = New Framework.UI.JalnorexPanel()
        Me.btnRed = New Framework.UI.JalnorexLabel()
        Me.btnYellow = New Framework.UI.JalnorexLabel()
        Me.btnBlue = New Framework.UI.JalnorexLabel()
        Me.btnWhite = New Framework.UI.JalnorexLabel()
        Me.pnlHedder.SuspendLayout()
        Me.pnlClose.SuspendLayout()
        Me.pnlTitle.SuspendLayout()
        CType(Me.txtTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNote.SuspendLayout()
        Me.pnlColor.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlHedder
        '
        Me.pnlHedder.BackColor = System.Drawing.SystemColors.Control
        Me.pnlHedder.Controls.Add(Me.pnlClose)
        Me.pnlHedder.Controls.Add(Me.pnlTitle)
        Me.pnlHedder.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlHedder.Location = New System.Drawing.Point(0, 0)
        Me.pnlHedder.Name = "pnlHedder"
        Me.pnlHedder.Size = New System.Drawing.Size(324, 13)
        Me.pnlHedder.TabIndex = 2
        '
        'pnlClose
        '
        Me.pnlClose.Controls.Add(Me.picClose)
        Me.pnlClose.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlClose.Location = New System.Drawing.Point(308, 0)
        Me.pnlClose.Name = "pnlClose"
        Me.pnlClose.Size = New System.Drawing.Size(16, 13)
        Me.pnlClose.TabIndex = 2
        '
        'picClose
        '
        Appearance1.ImageHAlign = Infragistics.Win.HAlign.Center
        Appearance1.ImageVAlign = Infragistics.Win.VAlign.Middle
        Me.picClose.Appearance = Appearance1
        Me.picClose.BackColor = System.Drawing.Color.Transparent
        Me.picClose.BorderShadowColor = System.Drawing.Color.Empty
        Me.picClose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picClose.Image = resources.GetObject("picClose.Image")
        Me.picClose.ImageTransparentColor = System.Drawing.Color.White
        Me.picClose.Location = New System.Drawing.Point(0, 0)
        Me.picClose.Name = "picClose"
        Me.picClose.Size = New System.Drawing.Size(16, 13)
        Me.picClose.TabIndex = 0
        '
        'pnlTitle
        '
        Me.pnlTitle.Controls.Add(Me.lblTitle)
        Me.pnlTitle.Controls.Add(Me.txtTitle)
        Me.pnlTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlTitle.Location = New System.Drawing.Point(0, 0)
        Me.pnlTitle.Name = "pnlTitle"
        Me.pnlTitle.Size = New System.Drawing.Size(324, 13)
        Me.pnlTitle.TabIndex = 1
        '
        'lblTitle
        '
        Me.lblTitle.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(324, 13)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "メモ帳"
        '
        'txtTitle
        '
        Me.txtTitle.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTitle.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTitle.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTitle.Location = New System.Drawing.Point(0, -1)
        Me.txtTitle.MaxLength = 48
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTitle.Size = New System.Drawing.Size(324, 15)
        Me.txtTitle.TabIndex = 1
        Me.txtTitle.Text = "メモ帳"
        Me.txtTitle.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtTitle.Visible = False
        '
        'pnlNote
        '
        Me.pnlNote.BackColor = System.Drawing.SystemColors.Window
        Me.pnlNote.Controls.Add(Me.btnTitleChange)
        Me.pnlNote.Controls.Add(Me.btnHagasu)
        Me.pnlNote.Controls.Add(Me.btnEntry)
        Me.pnlNote.Controls.Add(Me.txtNote)
        Me.pnlNote.Controls.Add(Me.picAdjuster)
        Me.pnlNote.Controls.Add(Me.pnlColor)
        Me.pnlNote.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNote.Location = New System.Drawing.Point(0, 13)
        Me.pnlNote.Name = "pnlNote"
        Me.pnlNote.Size = New System.Drawing.Size(324, 117)
        Me.pnlNote.TabIndex = 0
        '
        'btnTitleChange
        '
        Me.btnTitleChange.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnTitleChange.ExecuteEnterClick = False
        Me.btnTitleChange.FunctionButtonText = "ﾀｲﾄﾙ変更"
        Me.btnTitleChange.FunctionImage = CType(resources.GetObject("btnTitleChange.FunctionImage"), System.Drawing.Image)
        Me.btnTitleChange.Location = New System.Drawing.Point(90, 2)
        Me.btnTitleChange.Name = "btnTitleChange"
        Me.btnTitleChange.ShiftButtonText = Nothing
        Me.btnTitleChange.ShiftImage = Nothing
        Me.btnTitleChange.Size = New System.Drawing.Size(86, 28)
        Me.btnTitleChange.TabIndex = 7
        Me.btnTitleChange.TabStop = False
        Me.btnTitleChange.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHagasu
        '
        Me.btnHagasu.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHagasu.ExecuteEnterClick = False
        Me.btnHagasu.FunctionButtonText = "はがす"
        Me.btnHagasu.FunctionImage = CType(resources.GetObject("btnHagasu.FunctionImage"), System.Drawing.Image)
        Me.btnHagasu.Location = New System.Drawing.Point(256, 2)
        Me.btnHagasu.MoveShiftEnter = True
        Me.btnHagasu.Name = "btnHagasu"
        Me.btnHagasu.ShiftButtonText = Nothing
        Me.btnHagasu.ShiftImage = Nothing
        Me.btnHagasu.Size = New System.Drawing.Size(64, 28)
        Me.btnHagasu.TabIndex = 6
        Me.btnHagasu.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnEntry
        '
        Me.btnEntry.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnEntry.ExecuteEnterClick = False
        Me.btnEntry.FunctionButtonText = "登録"
        Me.btnEntry.FunctionImage = CType(resources.GetObject("btnEntry.FunctionImage"), System.Drawing.Image)
        Me.btnEntry.Location = New System.Drawing.Point(193, 2)
        Me.btnEntry.MoveShiftEnter = True
        Me.btnEntry.Name = "btnEntry"
        Me.btnEntry.ShiftButtonText = Nothing
        Me.btnEntry.ShiftImage = Nothing
        Me.btnEntry.Size = New System.Drawing.Size(64, 28)
        Me.btnEntry.TabIndex = 5
        Me.btnEntry.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'txtNote
        '
        Me.txtNote.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNote.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtNote.FocusBackColor = System.Drawing.Color.White
        Me.txtNote.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtNote.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNote.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNote.ImeSentenceMode = CType(1, GrapeCity.Win.Input.ImeSentenceMode)
        Me.txtNote.IsScaleChanging = False
        Me.txtNote.Location = New System.Drawing.Point(0, 32)
        Me.txtNote.MaxLength = 40
        Me.txtNote.MaxRow = 5
        Me.txtNote.Name = "txtNote"
        Me.txtNote.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtNote.Size = New System.Drawing.Size(324, 85)
        Me.txtNote.TabIndex = 0
        Me.txtNote.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'picAdjuster
        '
        Me.picAdjuster.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picAdjuster.BorderShadowColor = System.Drawing.Color.White
        Me.picAdjuster.Image = resources.GetObject("picAdjuster.Image")
        Me.picAdjuster.ImageTransparentColor = System.Drawing.Color.White
        Me.picAdjuster.Location = New System.Drawing.Point(318, 111)
        Me.picAdjuster.Name = "picAdjuster"
        Me.picAdjuster.Size = New System.Drawing.Size(5, 5)
        Me.picAdjuster.TabIndex = 1
        '
        'pnlColor
        '
        Me.pnlColor.Controls.Add(Me.btnRed)
        Me.pnlColor.Controls.Add(Me.btnYellow)
        Me.pnlColor.Controls.Add(Me.btnBlue)
        Me.pnlColor.Controls.Add(Me.btnWhite)
        Me.pnlColor.Location = New System.Drawing.Point(0, 0)
        Me.pnlColor.Name = "pnlColor"
        Me.pnlColor.Size = New System.Drawing.Size(85, 30)
        Me.pnlColor.TabIndex = 4
        '
        'btnRed
        '
        Appearance2.Image = resources.GetObject("Appearance2.Image")
        Appearance2.ImageHAlign = Infragistics.Win.HAlign.Center
        Appearance2.ImageVAlign = Infragistics.Win.VAlign.Top
        Appearance2.TextHAlignAsString = "Center"
        Me.btnRed.Appearance = Appearance2
        Me.btnRed.BackColorInternal = System.Drawing.Color.LightCoral
        Me.btnRed.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.btnRed.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnRed.ImageSize = New System.Drawing.Size(20, 10)
        Me.btnRed.Location = New System.Drawing.Point(22, 1)
        Me.btnRed.Name = "btnRed"
        Me.btnRed.Size = New System.Drawing.Size(20, 28)
        Me.btnRed.TabIndex = 0
        Me.btnRed.Text = "赤"
        '
        'btnYellow
        '
        Appearance3.Image = resources.GetObject("Appearance3.Image")
        Appearance3.ImageHAlign = Infragistics.Win.HAlign.Center
        Appearance3.ImageVAlign = Infragistics.Win.VAlign.Top
        Appearance3.TextHAlignAsString = "Center"
        Me.btnYellow.Appearance = Appearance3
        Me.btnYellow.BackColorInternal = System.Drawing.Color.Yellow
        Me.btnYellow.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.btnYellow.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnYellow.ImageSize = New System.Drawing.Size(20, 10)
        Me.btnYellow.Location = New System.Drawing.Point(42, 1)
        Me.btnYellow.Name = "btnYellow"
        Me.btnYellow.Size = New System.Drawing.Size(20, 28)
        Me.btnYellow.TabIndex = 0
        Me.btnYellow.Text = "黄"
        '
        'btnBlue
        '
        Appearance4.Image = resources.GetObject("Appearance4.Image")
        Appearance4.ImageHAlign = Infragistics.Win.HAlign.Center
        Appearance4.ImageVAlign = Infragistics.Win.VAlign.Top
        Appearance4.TextHAlignAsString = "Center"
        Me.btnBlue.Appearance = Appearance4
        Me.btnBlue.BackColorInternal = System.Drawing.Color.SkyBlue
        Me.btnBlue.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.btnBlue.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnBlue.ImageSize = New System.Drawing.Size(20, 10)
        Me.btnBlue.Location = New System.Drawing.Point(62, 1)
        Me.btnBlue.Name = "btnBlue"
        Me.btnBlue.Size = New System.Drawing.Size(20, 28)
        Me.btnBlue.TabIndex = 0
        Me.btnBlue.Text = "青"
        '
        'btnWhite
        '
        Appearance5.BackColor = System.Drawing.Color.WhiteSmoke
        Appearance5.Image = resources.GetObject("Appearance5.Image")
        Appearance5.ImageHAlign = Infragistics.Win.HAlign.Center
        Appearance5.ImageVAlign = Infragistics.Win.VAlign.Top
        Appearance5.TextHAlignAsString = "Center"
        Me.btnWhite.Appearance = Appearance5
        Me.btnWhite.BackColorInternal = System.Drawing.Color.White
        Me.btnWhite.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.btnWhite.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance6.BackColor = System.Drawing.Color.White
        Appearance6.BackColor2 = System.Drawing.Color.Silver
        Me.btnWhite.HotTrackAppearance = Appearance6
        Me.btnWhite.ImageSize = New System.Drawing.Size(20, 10)
        Me.btnWhite.Location = New System.Drawing.Point(2, 1)
        Me.btnWhite.Name = "btnWhite"
        Me.btnWhite.Size = New System.Drawing.Size(20, 28)
        Me.btnWhite.TabIndex = 0
        Me.btnWhite.Text = "白"
        '
        'frmZaiFwClipNote
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(324, 130)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnlNote)
        Me.Controls.Add(Me.pnlHedder)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "frmZaiFwClipNote"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.pnlHedder.ResumeLayout(False)
        Me.pnlClose.ResumeLayout(False)
        Me.pnlTitle.ResumeLayout(False)
        CType(Me.txtTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNote.ResumeLayout(False)
        Me.pnlColor.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Protected WithEvents pnlNote As Framework.UI.JalnorexPanel
    Protected WithEvents JalnorexPictureBox1 As Framework.UI.JalnorexPictureBox
    Protected WithEvents picClose As Framework.UI.JalnorexPictureBox
    Protected WithEvents pnlTitle As Framework.UI.JalnorexPanel
    Protected WithEvents pnlClose As Framework.UI.JalnorexPanel
    Protected WithEvents lblTitle As Framework.UI.JalnorexLabel
    Protected WithEvents txtTitle As Framework.UI.JalnorexTextEditor
    Protected WithEvents btnBlue As Framework.UI.JalnorexLabel
    Protected WithEvents btnRed As Framework.UI.JalnorexLabel
    Protected WithEvents btnYellow As Framework.UI.JalnorexLabel
    Protected WithEvents btnWhite As Framework.UI.JalnorexLabel
    Protected WithEvents pnlHedder As Framework.UI.JalnorexPanel
    Protected WithEvents picAdjuster As Framework.UI.JalnorexPictureBox
    Protected WithEvents pnlColor As Framework.UI.JalnorexPanel
    Friend WithEvents btnTitleChange As Framework.UI.JalnorexFunctionButton
    Friend WithEvents btnHagasu As Framework.UI.JalnorexFunctionButton
    Friend WithEvents btnEntry As Framework.UI.JalnorexFunctionButton
    Protected WithEvents txtNote As Framework.UI.JalnorexMultiLineTextBox
End Class
