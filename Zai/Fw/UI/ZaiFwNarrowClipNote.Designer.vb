Imports GrapeCity.Win.BaseGrid
Imports System.ComponentModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZaiFwNarrowClipNote
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUserControlBase
    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtInputText As Framework.UI.JalnorexTextEditor
    Friend WithEvents optShiteiNasi As Framework.UI.JalnorexRadioButton
    Friend WithEvents lblShiteiNasi As Framework.UI.JalnorexLabel
    Friend WithEvents pnlRadio As Framework.UI.JalnorexPanel
    Friend WithEvents optAll As Framework.UI.JalnorexRadioButton
    Friend WithEvents lblAll As Framework.UI.JalnorexLabel
    Friend WithEvents pctWhite As System.Windows.Forms.PictureBox
    Friend WithEvents pctRed As System.Windows.Forms.PictureBox
    Friend WithEvents pctYellow As System.Windows.Forms.PictureBox
    Friend WithEvents pctBlue As System.Windows.Forms.PictureBox
    Friend WithEvents optRed As Framework.UI.JalnorexRadioButton
    Friend WithEvents optWhite As Framework.UI.JalnorexRadioButton
    Friend WithEvents optBlue As Framework.UI.JalnorexRadioButton
    Friend WithEvents optYellow As Framework.UI.JalnorexRadioButton
    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiFwNarrowClipNote))
        Me.txtInputText = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.optShiteiNasi = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.lblShiteiNasi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlRadio = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.pctWhite = New System.Windows.Forms.PictureBox()
        Me.lblAll = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.optWhite = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optAll = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pctRed = New System.Windows.Forms.PictureBox()
        Me.pctYellow = New System.Windows.Forms.PictureBox()
        Me.pctBlue = New System.Windows.Forms.PictureBox()
        Me.optRed = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optBlue = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optYellow = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        CType(Me.txtInputText, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRadio.SuspendLayout()
        CType(Me.pctWhite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctRed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctYellow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctBlue, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtInputText
        '
        Me.txtInputText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInputText.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Single]
        Me.txtInputText.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Edit, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtInputText.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtInputText.HighlightText = True
        Me.txtInputText.Location = New System.Drawing.Point(0, 20)
        Me.txtInputText.MaxLength = 40
        Me.txtInputText.Name = "txtInputText"
        Me.txtInputText.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EmulateTab, GrapeCity.Win.Input.KeyActions.EmulateShiftTab})
        Me.txtInputText.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.txtInputText.Size = New System.Drawing.Size(328, 20)
        Me.txtInputText.TabIndex = 6
        '
        'optShiteiNasi
        '
        Me.optShiteiNasi.Checked = True
        Me.optShiteiNasi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optShiteiNasi.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.optShiteiNasi.Location = New System.Drawing.Point(2, 0)
        Me.optShiteiNasi.Name = "optShiteiNasi"
        Me.optShiteiNasi.Size = New System.Drawing.Size(16, 19)
        Me.optShiteiNasi.TabIndex = 0
        Me.optShiteiNasi.TabStop = True
        '
        'lblShiteiNasi
        '
        Me.lblShiteiNasi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiteiNasi.Location = New System.Drawing.Point(18, 0)
        Me.lblShiteiNasi.Name = "lblShiteiNasi"
        Me.lblShiteiNasi.Size = New System.Drawing.Size(70, 16)
        Me.lblShiteiNasi.TabIndex = 7
        Me.lblShiteiNasi.Text = "指定なし"
        '
        'pnlRadio
        '
        Me.pnlRadio.Controls.Add(Me.pctWhite)
        Me.pnlRadio.Controls.Add(Me.lblAll)
        Me.pnlRadio.Controls.Add(Me.optWhite)
        Me.pnlRadio.Controls.Add(Me.optAll)
        Me.pnlRadio.Controls.Add(Me.pctRed)
        Me.pnlRadio.Controls.Add(Me.pctYellow)
        Me.pnlRadio.Controls.Add(Me.pctBlue)
        Me.pnlRadio.Controls.Add(Me.optRed)
        Me.pnlRadio.Controls.Add(Me.optBlue)
        Me.pnlRadio.Controls.Add(Me.optYellow)
        Me.pnlRadio.Controls.Add(Me.optShiteiNasi)
        Me.pnlRadio.Controls.Add(Me.lblShiteiNasi)
        Me.pnlRadio.Location = New System.Drawing.Point(0, 0)
        Me.pnlRadio.Name = "pnlRadio"
        Me.pnlRadio.Size = New System.Drawing.Size(400, 19)
        Me.pnlRadio.TabIndex = 0
        '
        'pctWhite
        '
        Me.pctWhite.Image = CType(resources.GetObject("pctWhite.Image"), System.Drawing.Image)
        Me.pctWhite.Location = New System.Drawing.Point(158, 0)
        Me.pctWhite.Name = "pctWhite"
        Me.pctWhite.Size = New System.Drawing.Size(28, 16)
        Me.pctWhite.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pctWhite.TabIndex = 26
        Me.pctWhite.TabStop = False
        '
        'lblAll
        '
        Me.lblAll.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAll.Location = New System.Drawing.Point(104, 0)
        Me.lblAll.Name = "lblAll"
        Me.lblAll.Size = New System.Drawing.Size(40, 16)
        Me.lblAll.TabIndex = 29
        Me.lblAll.Text = "全て"
        '
        'optWhite
        '
        Me.optWhite.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optWhite.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.optWhite.Location = New System.Drawing.Point(144, 0)
        Me.optWhite.Name = "optWhite"
        Me.optWhite.Size = New System.Drawing.Size(16, 19)
        Me.optWhite.TabIndex = 2
        '
        'optAll
        '
        Me.optAll.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optAll.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.optAll.Location = New System.Drawing.Point(88, 0)
        Me.optAll.Name = "optAll"
        Me.optAll.Size = New System.Drawing.Size(16, 19)
        Me.optAll.TabIndex = 1
        '
        'pctRed
        '
        Me.pctRed.Image = CType(resources.GetObject("pctRed.Image"), System.Drawing.Image)
        Me.pctRed.Location = New System.Drawing.Point(208, 0)
        Me.pctRed.Name = "pctRed"
        Me.pctRed.Size = New System.Drawing.Size(28, 16)
        Me.pctRed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pctRed.TabIndex = 27
        Me.pctRed.TabStop = False
        '
        'pctYellow
        '
        Me.pctYellow.Image = CType(resources.GetObject("pctYellow.Image"), System.Drawing.Image)
        Me.pctYellow.Location = New System.Drawing.Point(254, 0)
        Me.pctYellow.Name = "pctYellow"
        Me.pctYellow.Size = New System.Drawing.Size(28, 16)
        Me.pctYellow.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pctYellow.TabIndex = 28
        Me.pctYellow.TabStop = False
        '
        'pctBlue
        '
        Me.pctBlue.Image = CType(resources.GetObject("pctBlue.Image"), System.Drawing.Image)
        Me.pctBlue.Location = New System.Drawing.Point(300, 0)
        Me.pctBlue.Name = "pctBlue"
        Me.pctBlue.Size = New System.Drawing.Size(28, 16)
        Me.pctBlue.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pctBlue.TabIndex = 25
        Me.pctBlue.TabStop = False
        '
        'optRed
        '
        Me.optRed.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optRed.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.optRed.Location = New System.Drawing.Point(192, 0)
        Me.optRed.Name = "optRed"
        Me.optRed.Size = New System.Drawing.Size(16, 19)
        Me.optRed.TabIndex = 3
        '
        'optBlue
        '
        Me.optBlue.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optBlue.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.optBlue.Location = New System.Drawing.Point(286, 0)
        Me.optBlue.Name = "optBlue"
        Me.optBlue.Size = New System.Drawing.Size(16, 19)
        Me.optBlue.TabIndex = 5
        '
        'optYellow
        '
        Me.optYellow.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optYellow.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.optYellow.Location = New System.Drawing.Point(240, 0)
        Me.optYellow.Name = "optYellow"
        Me.optYellow.Size = New System.Drawing.Size(16, 19)
        Me.optYellow.TabIndex = 4
        '
        'ZaiFwNarrowClipNote
        '
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.Controls.Add(Me.pnlRadio)
        Me.Controls.Add(Me.txtInputText)
        Me.Name = "ZaiFwNarrowClipNote"
        Me.Size = New System.Drawing.Size(330, 40)
        CType(Me.txtInputText, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRadio.ResumeLayout(False)
        CType(Me.pctWhite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctRed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctYellow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctBlue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
