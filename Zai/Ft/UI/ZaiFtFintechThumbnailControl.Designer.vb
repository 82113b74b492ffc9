<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZaiFtFintechThumbnailControl
    Inherits System.Windows.Forms.UserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiFtFintechThumbnailControl))
        Me.picWaitConvert = New System.Windows.Forms.PictureBox()
        Me.picImage = New System.Windows.Forms.PictureBox()
        Me.picError = New System.Windows.Forms.PictureBox()
        Me.picImagePreparation = New System.Windows.Forms.PictureBox()
        Me.picAlready = New System.Windows.Forms.PictureBox()
        Me.chkAnalyze = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwCheckBoxEditorNoModify()
        Me.lblImageDuplication = New System.Windows.Forms.Label()
        Me.btnPageMove = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.lblSizeOver = New System.Windows.Forms.Label()
        Me.lblReparseable = New System.Windows.Forms.Label()
        Me.lblFileName = New System.Windows.Forms.Label()
        Me.lblLock = New System.Windows.Forms.Label()
        CType(Me.picWaitConvert, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picError, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picImagePreparation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picAlready, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picWaitConvert
        '
        Me.picWaitConvert.BackColor = System.Drawing.Color.Transparent
        Me.picWaitConvert.Image = CType(resources.GetObject("picWaitConvert.Image"), System.Drawing.Image)
        Me.picWaitConvert.Location = New System.Drawing.Point(33, 45)
        Me.picWaitConvert.Name = "picWaitConvert"
        Me.picWaitConvert.Size = New System.Drawing.Size(64, 64)
        Me.picWaitConvert.TabIndex = 13
        Me.picWaitConvert.TabStop = False
        Me.picWaitConvert.Visible = False
        '
        'picImage
        '
        Me.picImage.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picImage.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.picImage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picImage.Location = New System.Drawing.Point(0, 0)
        Me.picImage.Margin = New System.Windows.Forms.Padding(0)
        Me.picImage.Name = "picImage"
        Me.picImage.Size = New System.Drawing.Size(130, 140)
        Me.picImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.picImage.TabIndex = 14
        Me.picImage.TabStop = False
        '
        'picError
        '
        Me.picError.BackColor = System.Drawing.Color.Transparent
        Me.picError.Image = CType(resources.GetObject("picError.Image"), System.Drawing.Image)
        Me.picError.Location = New System.Drawing.Point(33, 45)
        Me.picError.Name = "picError"
        Me.picError.Size = New System.Drawing.Size(64, 64)
        Me.picError.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picError.TabIndex = 15
        Me.picError.TabStop = False
        Me.picError.Visible = False
        '
        'picImagePreparation
        '
        Me.picImagePreparation.BackColor = System.Drawing.Color.Transparent
        Me.picImagePreparation.Image = CType(resources.GetObject("picImagePreparation.Image"), System.Drawing.Image)
        Me.picImagePreparation.Location = New System.Drawing.Point(33, 45)
        Me.picImagePreparation.Name = "picImagePreparation"
        Me.picImagePreparation.Size = New System.Drawing.Size(64, 64)
        Me.picImagePreparation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picImagePreparation.TabIndex = 17
        Me.picImagePreparation.TabStop = False
        '
        'picAlready
        '
        Me.picAlready.BackColor = System.Drawing.Color.Transparent
        Me.picAlready.Image = CType(resources.GetObject("picAlready.Image"), System.Drawing.Image)
        Me.picAlready.Location = New System.Drawing.Point(0, 45)
        Me.picAlready.Name = "picAlready"
        Me.picAlready.Size = New System.Drawing.Size(128, 64)
        Me.picAlready.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picAlready.TabIndex = 18
        Me.picAlready.TabStop = False
        Me.picAlready.Visible = False
        '
        'chkAnalyze
        '
        Me.chkAnalyze.AutoCheck = False
        Me.chkAnalyze.AutoSize = True
        Me.chkAnalyze.CheckAlign = System.Drawing.ContentAlignment.BottomRight
        Me.chkAnalyze.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.chkAnalyze.Location = New System.Drawing.Point(3, 3)
        Me.chkAnalyze.Name = "chkAnalyze"
        Me.chkAnalyze.Size = New System.Drawing.Size(15, 14)
        Me.chkAnalyze.TabIndex = 16
        Me.chkAnalyze.UseVisualStyleBackColor = True
        '
        'lblImageDuplication
        '
        Me.lblImageDuplication.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblImageDuplication.AutoSize = True
        Me.lblImageDuplication.BackColor = System.Drawing.Color.Transparent
        Me.lblImageDuplication.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblImageDuplication.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblImageDuplication.Location = New System.Drawing.Point(43, 117)
        Me.lblImageDuplication.Name = "lblImageDuplication"
        Me.lblImageDuplication.Size = New System.Drawing.Size(76, 16)
        Me.lblImageDuplication.TabIndex = 21
        Me.lblImageDuplication.Text = "画像重複"
        Me.lblImageDuplication.Visible = False
        '
        'btnPageMove
        '
        Me.btnPageMove.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnPageMove.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        Me.btnPageMove.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnPageMove.Location = New System.Drawing.Point(9, 45)
        Me.btnPageMove.Name = "btnPageMove"
        Me.btnPageMove.Size = New System.Drawing.Size(112, 64)
        Me.btnPageMove.TabIndex = 22
        Me.btnPageMove.Text = "前の100画像"
        Me.btnPageMove.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnPageMove.Visible = False
        '
        'lblSizeOver
        '
        Me.lblSizeOver.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSizeOver.AutoSize = True
        Me.lblSizeOver.BackColor = System.Drawing.Color.Transparent
        Me.lblSizeOver.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSizeOver.ForeColor = System.Drawing.Color.Red
        Me.lblSizeOver.Location = New System.Drawing.Point(1, 52)
        Me.lblSizeOver.Name = "lblSizeOver"
        Me.lblSizeOver.Size = New System.Drawing.Size(127, 48)
        Me.lblSizeOver.TabIndex = 23
        Me.lblSizeOver.Text = "ファイルサイズ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "が大きく処理" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "できません。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblSizeOver.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSizeOver.Visible = False
        '
        'lblReparseable
        '
        Me.lblReparseable.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblReparseable.AutoSize = True
        Me.lblReparseable.BackColor = System.Drawing.Color.Transparent
        Me.lblReparseable.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblReparseable.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblReparseable.Location = New System.Drawing.Point(3, 20)
        Me.lblReparseable.Name = "lblReparseable"
        Me.lblReparseable.Size = New System.Drawing.Size(75, 15)
        Me.lblReparseable.TabIndex = 25
        Me.lblReparseable.Text = "再処理可"
        Me.lblReparseable.Visible = False
        '
        'lblFileName
        '
        Me.lblFileName.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFileName.AutoEllipsis = True
        Me.lblFileName.BackColor = System.Drawing.Color.Transparent
        Me.lblFileName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFileName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFileName.ForeColor = System.Drawing.Color.Black
        Me.lblFileName.Location = New System.Drawing.Point(0, 139)
        Me.lblFileName.Name = "lblFileName"
        Me.lblFileName.Size = New System.Drawing.Size(130, 26)
        Me.lblFileName.TabIndex = 26
        Me.lblFileName.Text = "fileNameaaaaaaaaaaaaaaaaaaaaaaaaaaaaaaaaaaa"
        '
        'lblLock
        '
        Me.lblLock.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblLock.BackColor = System.Drawing.Color.Transparent
        Me.lblLock.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblLock.ForeColor = System.Drawing.Color.Red
        Me.lblLock.Location = New System.Drawing.Point(6, 52)
        Me.lblLock.Name = "lblLock"
        Me.lblLock.Size = New System.Drawing.Size(112, 48)
        Me.lblLock.TabIndex = 27
        Me.lblLock.Text = "他のユーザーが占有中"
        Me.lblLock.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLock.Visible = False
        '
        'ZaiFtFintechThumbnailControl
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.Controls.Add(Me.lblLock)
        Me.Controls.Add(Me.lblFileName)
        Me.Controls.Add(Me.lblReparseable)
        Me.Controls.Add(Me.lblSizeOver)
        Me.Controls.Add(Me.lblImageDuplication)
        Me.Controls.Add(Me.picImagePreparation)
        Me.Controls.Add(Me.chkAnalyze)
        Me.Controls.Add(Me.picError)
        Me.Controls.Add(Me.picWaitConvert)
        Me.Controls.Add(Me.picAlready)
        Me.Controls.Add(Me.btnPageMove)
        Me.Controls.Add(Me.picImage)
        Me.DoubleBuffered = True
        Me.Margin = New System.Windows.Forms.Padding(1)
        Me.Name = "ZaiFtFintechThumbnailControl"
        Me.Size = New System.Drawing.Size(130, 165)
        CType(Me.picWaitConvert, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picError, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picImagePreparation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picAlready, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents picWaitConvert As System.Windows.Forms.PictureBox
    Friend WithEvents picImage As System.Windows.Forms.PictureBox
    Friend WithEvents picError As System.Windows.Forms.PictureBox
    Friend WithEvents picImagePreparation As System.Windows.Forms.PictureBox
    Friend WithEvents picAlready As System.Windows.Forms.PictureBox
    Public WithEvents chkAnalyze As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwCheckBoxEditorNoModify
    Friend WithEvents lblImageDuplication As System.Windows.Forms.Label
    Friend WithEvents btnPageMove As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents lblSizeOver As System.Windows.Forms.Label
    Friend WithEvents lblReparseable As System.Windows.Forms.Label
    Friend WithEvents lblFileName As System.Windows.Forms.Label
    Friend WithEvents lblLock As System.Windows.Forms.Label

End Class
