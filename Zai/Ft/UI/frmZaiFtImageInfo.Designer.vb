Partial Class frmZaiFtImageInfo
    Inherits Framework.UI.FormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnOK As Framework.UI.JalnorexButton
    Friend WithEvents lblDocumentNameTitle As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlChohyoPost As Framework.UI.JalnorexPanel
    Friend WithEvents lblComment As Framework.UI.JalnorexLabel
    Friend WithEvents lblDocumentName As Framework.UI.JalnorexLabel
    Friend WithEvents pnlImageFile As Framework.UI.JalnorexPanel
    Friend WithEvents lblUpdateDate As Framework.UI.JalnorexLabel
    Friend WithEvents lblCreateDate As Framework.UI.JalnorexLabel
    Friend WithEvents lblCreateDateTitle As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblUpdateDateTitle As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents txtFileName As Framework.UI.JalnorexTextEditor
    Friend WithEvents lblFileName As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblCommentTitle As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnOK = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.lblDocumentNameTitle = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblCommentTitle = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlChohyoPost = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblComment = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblDocumentName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlImageFile = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblUpdateDate = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblCreateDate = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblCreateDateTitle = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblUpdateDateTitle = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.txtFileName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.lblFileName = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlChohyoPost.SuspendLayout()
        Me.pnlImageFile.SuspendLayout()
        CType(Me.txtFileName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.ExecuteEnterClick = False
        Me.btnOK.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOK.Location = New System.Drawing.Point(414, 117)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 32)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "ＯＫ"
        Me.btnOK.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblDocumentNameTitle
        '
        Me.lblDocumentNameTitle.Location = New System.Drawing.Point(4, 7)
        Me.lblDocumentNameTitle.Name = "lblDocumentNameTitle"
        Me.lblDocumentNameTitle.Size = New System.Drawing.Size(86, 20)
        Me.lblDocumentNameTitle.TabIndex = 0
        Me.lblDocumentNameTitle.TabStop = False
        Me.lblDocumentNameTitle.Text = "文書名"
        '
        'lblCommentTitle
        '
        Me.lblCommentTitle.Location = New System.Drawing.Point(4, 47)
        Me.lblCommentTitle.Name = "lblCommentTitle"
        Me.lblCommentTitle.Size = New System.Drawing.Size(86, 20)
        Me.lblCommentTitle.TabIndex = 2
        Me.lblCommentTitle.TabStop = False
        Me.lblCommentTitle.Text = "コメント"
        '
        'pnlChohyoPost
        '
        Me.pnlChohyoPost.Controls.Add(Me.lblComment)
        Me.pnlChohyoPost.Controls.Add(Me.lblDocumentName)
        Me.pnlChohyoPost.Controls.Add(Me.lblDocumentNameTitle)
        Me.pnlChohyoPost.Controls.Add(Me.lblCommentTitle)
        Me.pnlChohyoPost.Location = New System.Drawing.Point(1, 35)
        Me.pnlChohyoPost.Name = "pnlChohyoPost"
        Me.pnlChohyoPost.Size = New System.Drawing.Size(512, 82)
        Me.pnlChohyoPost.TabIndex = 68
        '
        'lblComment
        '
        Me.lblComment.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblComment.Location = New System.Drawing.Point(96, 47)
        Me.lblComment.Name = "lblComment"
        Me.lblComment.Size = New System.Drawing.Size(393, 31)
        Me.lblComment.TabIndex = 6
        Me.lblComment.Text = "12345678901234567890123456789012345678901234567890123456789012345678901234567890" & _
    "123456789012345678901234567890"
        '
        'lblDocumentName
        '
        Me.lblDocumentName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDocumentName.Location = New System.Drawing.Point(96, 7)
        Me.lblDocumentName.Name = "lblDocumentName"
        Me.lblDocumentName.Size = New System.Drawing.Size(393, 32)
        Me.lblDocumentName.TabIndex = 5
        Me.lblDocumentName.Text = "1234567890123456789012345678901234567890123456789012345678901234567890123456789" & _
    "012345678901234567890"
        '
        'pnlImageFile
        '
        Me.pnlImageFile.Controls.Add(Me.lblUpdateDate)
        Me.pnlImageFile.Controls.Add(Me.lblCreateDate)
        Me.pnlImageFile.Controls.Add(Me.lblCreateDateTitle)
        Me.pnlImageFile.Controls.Add(Me.lblUpdateDateTitle)
        Me.pnlImageFile.Location = New System.Drawing.Point(1, 35)
        Me.pnlImageFile.Name = "pnlImageFile"
        Me.pnlImageFile.Size = New System.Drawing.Size(512, 82)
        Me.pnlImageFile.TabIndex = 69
        '
        'lblUpdateDate
        '
        Me.lblUpdateDate.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblUpdateDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUpdateDate.Location = New System.Drawing.Point(96, 45)
        Me.lblUpdateDate.Name = "lblUpdateDate"
        Me.lblUpdateDate.Size = New System.Drawing.Size(383, 20)
        Me.lblUpdateDate.TabIndex = 5
        Me.lblUpdateDate.Text = "1234567890"
        '
        'lblCreateDate
        '
        Me.lblCreateDate.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblCreateDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCreateDate.Location = New System.Drawing.Point(96, 14)
        Me.lblCreateDate.Name = "lblCreateDate"
        Me.lblCreateDate.Size = New System.Drawing.Size(383, 20)
        Me.lblCreateDate.TabIndex = 5
        Me.lblCreateDate.Text = "1234567890"
        '
        'lblCreateDateTitle
        '
        Me.lblCreateDateTitle.Location = New System.Drawing.Point(4, 12)
        Me.lblCreateDateTitle.Name = "lblCreateDateTitle"
        Me.lblCreateDateTitle.Size = New System.Drawing.Size(86, 20)
        Me.lblCreateDateTitle.TabIndex = 0
        Me.lblCreateDateTitle.TabStop = False
        Me.lblCreateDateTitle.Text = "作成日時"
        '
        'lblUpdateDateTitle
        '
        Me.lblUpdateDateTitle.Location = New System.Drawing.Point(4, 43)
        Me.lblUpdateDateTitle.Name = "lblUpdateDateTitle"
        Me.lblUpdateDateTitle.Size = New System.Drawing.Size(86, 20)
        Me.lblUpdateDateTitle.TabIndex = 2
        Me.lblUpdateDateTitle.TabStop = False
        Me.lblUpdateDateTitle.Text = "更新日時"
        '
        'txtFileName
        '
        Me.txtFileName.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtFileName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFileName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFileName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFileName.Location = New System.Drawing.Point(97, 9)
        Me.txtFileName.Name = "txtFileName"
        Me.txtFileName.ReadOnly = True
        Me.txtFileName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFileName.Size = New System.Drawing.Size(406, 20)
        Me.txtFileName.TabIndex = 60
        Me.txtFileName.TabStop = False
        '
        'lblFileName
        '
        Me.lblFileName.Location = New System.Drawing.Point(5, 9)
        Me.lblFileName.Name = "lblFileName"
        Me.lblFileName.Size = New System.Drawing.Size(86, 20)
        Me.lblFileName.TabIndex = 70
        Me.lblFileName.TabStop = False
        Me.lblFileName.Text = "ファイル名"
        '
        'frmZaiFtImageInfo
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(514, 161)
        Me.Controls.Add(Me.txtFileName)
        Me.Controls.Add(Me.lblFileName)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.pnlChohyoPost)
        Me.Controls.Add(Me.pnlImageFile)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmZaiFtImageInfo"
        Me.Text = "イメージの詳細情報"
        Me.pnlChohyoPost.ResumeLayout(False)
        Me.pnlImageFile.ResumeLayout(False)
        CType(Me.txtFileName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
