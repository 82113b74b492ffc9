<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiFtDepositInput
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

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

    Friend WithEvents btnOK As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents btnCancel As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents uclKamokuCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents picDepositImage As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZoomPictuerBox
    Friend WithEvents lblKamokuShiji As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiFtDepositInput))
        Me.btnOK = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.btnCancel = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.picDepositImage = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZoomPictuerBox()
        Me.uclKamokuCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor()
        Me.lblKamokuShiji = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        CType(Me.picDepositImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.ExecuteEnterClick = False
        Me.btnOK.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOK.Location = New System.Drawing.Point(363, 587)
        Me.btnOK.MoveShiftEnter = True
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 32)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "ＯＫ"
        Me.btnOK.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnCancel.ExecuteEnterClick = False
        Me.btnCancel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(467, 587)
        Me.btnCancel.MoveShiftEnter = True
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 32)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'picDepositImage
        '
        Me.picDepositImage.AmountAnalysisPenColor = System.Drawing.Color.Red
        Me.picDepositImage.AnalysisPosition = CType(resources.GetObject("picDepositImage.AnalysisPosition"), System.Collections.Generic.List(Of String))
        Me.picDepositImage.BackColor = System.Drawing.Color.Transparent
        Me.picDepositImage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picDepositImage.ImageFiles = CType(resources.GetObject("picDepositImage.ImageFiles"), System.Collections.Generic.List(Of String))
        Me.picDepositImage.InvoiceNumberAnalysisPenColor = System.Drawing.Color.Magenta
        Me.picDepositImage.Location = New System.Drawing.Point(7, 35)
        Me.picDepositImage.MaxZoom = 10.0!
        Me.picDepositImage.Name = "picDepositImage"
        Me.picDepositImage.PenWidth = 2
        Me.picDepositImage.Size = New System.Drawing.Size(550, 550)
        Me.picDepositImage.TabIndex = 10
        Me.picDepositImage.TabStop = False
        '
        'uclKamokuCode
        '
        Me.uclKamokuCode.HojoGuideData = Nothing
        Me.uclKamokuCode.HojoModified = False
        Me.uclKamokuCode.IsHiddenCodePlaceholder = False
        Me.uclKamokuCode.IsRyudoseiYokinOnlyFlg = True
        Me.uclKamokuCode.KamokuGuideData = Nothing
        Me.uclKamokuCode.KamokuModified = False
        Me.uclKamokuCode.Location = New System.Drawing.Point(423, 8)
        Me.uclKamokuCode.Name = "uclKamokuCode"
        Me.uclKamokuCode.Size = New System.Drawing.Size(96, 20)
        Me.uclKamokuCode.TabIndex = 1
        '
        'lblKamokuShiji
        '
        Me.lblKamokuShiji.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKamokuShiji.Location = New System.Drawing.Point(16, 8)
        Me.lblKamokuShiji.Name = "lblKamokuShiji"
        Me.lblKamokuShiji.Size = New System.Drawing.Size(400, 20)
        Me.lblKamokuShiji.TabIndex = 0
        Me.lblKamokuShiji.TabStop = False
        Me.lblKamokuShiji.Text = "この預金通帳に該当する科目を指定してください。"
        '
        'frmZaiFtDepositInput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(564, 631)
        Me.Controls.Add(Me.picDepositImage)
        Me.Controls.Add(Me.uclKamokuCode)
        Me.Controls.Add(Me.lblKamokuShiji)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmZaiFtDepositInput"
        Me.Text = "預金選択"
        CType(Me.picDepositImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
