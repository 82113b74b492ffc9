<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiSpShiwakeKakuteiTsukiSettei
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

    Friend WithEvents dgdShiwakeKakuteiTsuki As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents btnKakutei As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents btnMitei As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents gpbKakuteiTsuki As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKakuteiTsuki0 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKakuteiTsuki1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents btnKomonKakutei As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents lblRS2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblRSTitle As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblRS0 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents shtShiwakeKakuteiTsuki As Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents UltraToolTipManager1 As Infragistics.Win.UltraWinToolTip.UltraToolTipManager
    Friend WithEvents gpbRS As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    '変更するには、Windows フォーム デザイナーを使用してください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim sheetToolTipDataCollection3 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiSpShiwakeKakuteiTsukiSettei))
        Dim appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.dgdShiwakeKakuteiTsuki = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtShiwakeKakuteiTsuki = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx()
        Me.btnKakutei = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.btnMitei = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.gpbKakuteiTsuki = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.lblKakuteiTsuki0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKakuteiTsuki1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.btnKomonKakutei = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.gpbRS = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.lblRS2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblRSTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblRS0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.UltraToolTipManager1 = New Infragistics.Win.UltraWinToolTip.UltraToolTipManager(Me.components)
        Me.dgdShiwakeKakuteiTsuki.SuspendLayout()
        CType(Me.shtShiwakeKakuteiTsuki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbKakuteiTsuki, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKakuteiTsuki.SuspendLayout()
        CType(Me.gpbRS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbRS.SuspendLayout()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.TabIndex = 4
        '
        'dgdShiwakeKakuteiTsuki
        '
        Me.dgdShiwakeKakuteiTsuki.Controls.Add(Me.shtShiwakeKakuteiTsuki)
        Me.dgdShiwakeKakuteiTsuki.Location = New System.Drawing.Point(88, 88)
        Me.dgdShiwakeKakuteiTsuki.Name = "dgdShiwakeKakuteiTsuki"
        Me.dgdShiwakeKakuteiTsuki.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdShiwakeKakuteiTsuki.ShowTabs = False
        Me.dgdShiwakeKakuteiTsuki.Size = New System.Drawing.Size(295, 369)
        Me.dgdShiwakeKakuteiTsuki.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdShiwakeKakuteiTsuki.TabIndex = 0
        '
        'shtShiwakeKakuteiTsuki
        '
        Me.shtShiwakeKakuteiTsuki.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtShiwakeKakuteiTsuki.CustomToolTipInfo = sheetToolTipDataCollection3
        Me.shtShiwakeKakuteiTsuki.Data = CType(resources.GetObject("shtShiwakeKakuteiTsuki.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtShiwakeKakuteiTsuki.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.SheetHelpKind.KeyShortCutHelp
        Me.shtShiwakeKakuteiTsuki.HoldBackColor = System.Drawing.Color.Empty
        Me.shtShiwakeKakuteiTsuki.HoldForeColor = System.Drawing.Color.Empty
        Me.shtShiwakeKakuteiTsuki.Location = New System.Drawing.Point(2, 2)
        Me.shtShiwakeKakuteiTsuki.Name = "shtShiwakeKakuteiTsuki"
        Me.shtShiwakeKakuteiTsuki.Size = New System.Drawing.Size(291, 365)
        Me.shtShiwakeKakuteiTsuki.TabIndex = 0
        Me.shtShiwakeKakuteiTsuki.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'btnKakutei
        '
        Me.btnKakutei.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnKakutei.ExecuteEnterClick = False
        Me.btnKakutei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnKakutei.Location = New System.Drawing.Point(394, 344)
        Me.btnKakutei.Name = "btnKakutei"
        Me.btnKakutei.Size = New System.Drawing.Size(160, 32)
        Me.btnKakutei.TabIndex = 2
        Me.btnKakutei.Text = "確定"
        Me.btnKakutei.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnMitei
        '
        Me.btnMitei.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnMitei.ExecuteEnterClick = False
        Me.btnMitei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnMitei.Location = New System.Drawing.Point(394, 400)
        Me.btnMitei.MoveShiftEnter = True
        Me.btnMitei.Name = "btnMitei"
        Me.btnMitei.Size = New System.Drawing.Size(160, 32)
        Me.btnMitei.TabIndex = 3
        Me.btnMitei.Text = "未確定"
        Me.btnMitei.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'gpbKakuteiTsuki
        '
        Me.gpbKakuteiTsuki.Controls.Add(Me.lblKakuteiTsuki0)
        Me.gpbKakuteiTsuki.Controls.Add(Me.lblKakuteiTsuki1)
        Me.gpbKakuteiTsuki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance18.ForeColor = System.Drawing.Color.Blue
        Me.gpbKakuteiTsuki.HeaderAppearance = appearance18
        Me.gpbKakuteiTsuki.Location = New System.Drawing.Point(268, 88)
        Me.gpbKakuteiTsuki.Name = "gpbKakuteiTsuki"
        Me.gpbKakuteiTsuki.Size = New System.Drawing.Size(296, 96)
        Me.gpbKakuteiTsuki.TabIndex = 61
        '
        'lblKakuteiTsuki0
        '
        Me.lblKakuteiTsuki0.Location = New System.Drawing.Point(16, 16)
        Me.lblKakuteiTsuki0.Name = "lblKakuteiTsuki0"
        Me.lblKakuteiTsuki0.Size = New System.Drawing.Size(248, 20)
        Me.lblKakuteiTsuki0.TabIndex = 0
        Me.lblKakuteiTsuki0.Text = "・チェックが付いている月が確定月です。"
        '
        'lblKakuteiTsuki1
        '
        Me.lblKakuteiTsuki1.Location = New System.Drawing.Point(16, 48)
        Me.lblKakuteiTsuki1.Name = "lblKakuteiTsuki1"
        Me.lblKakuteiTsuki1.Size = New System.Drawing.Size(264, 40)
        Me.lblKakuteiTsuki1.TabIndex = 1
        Me.lblKakuteiTsuki1.Text = "・「確定」「未確定」ボタンは月を範囲指定" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　して設定したい場合に使用します。"
        '
        'btnKomonKakutei
        '
        Me.btnKomonKakutei.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnKomonKakutei.ExecuteEnterClick = False
        Me.btnKomonKakutei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnKomonKakutei.Location = New System.Drawing.Point(394, 288)
        Me.btnKomonKakutei.Name = "btnKomonKakutei"
        Me.btnKomonKakutei.Size = New System.Drawing.Size(160, 32)
        Me.btnKomonKakutei.TabIndex = 1
        Me.btnKomonKakutei.Text = "顧問先のみ確定"
        Me.btnKomonKakutei.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'gpbRS
        '
        Me.gpbRS.Controls.Add(Me.lblRS2)
        Me.gpbRS.Controls.Add(Me.lblRSTitle)
        Me.gpbRS.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance20.ForeColor = System.Drawing.Color.Blue
        Me.gpbRS.HeaderAppearance = appearance20
        Me.gpbRS.Location = New System.Drawing.Point(574, 162)
        Me.gpbRS.Name = "gpbRS"
        Me.gpbRS.Size = New System.Drawing.Size(418, 176)
        Me.gpbRS.TabIndex = 61
        '
        'lblRS2
        '
        Me.lblRS2.Location = New System.Drawing.Point(33, 44)
        Me.lblRS2.Name = "lblRS2"
        Me.lblRS2.Size = New System.Drawing.Size(352, 111)
        Me.lblRS2.TabIndex = 1
        Me.lblRS2.Text = "｢顧問先の確定月｣を選択（チェック）すると、顧問先では選択した月の仕訳伝票の入力・訂正ができなくなり" & _
    "ます。（会計事務所でのみ、入力・訂正ができます。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & _
    "顧問先で入力した仕訳伝票を、会計事務所で確認・訂正中の場合など、顧問先で訂正できないようにする場合に、｢顧" & _
    "問先の確定月｣を選択（チェック）します。"
        '
        'lblRSTitle
        '
        Me.lblRSTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRSTitle.Location = New System.Drawing.Point(17, 19)
        Me.lblRSTitle.Name = "lblRSTitle"
        Me.lblRSTitle.Size = New System.Drawing.Size(151, 20)
        Me.lblRSTitle.TabIndex = 0
        Me.lblRSTitle.Text = "【顧問先の確定月とは】"
        '
        'lblRS0
        '
        Me.lblRS0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRS0.Location = New System.Drawing.Point(574, 97)
        Me.lblRS0.Name = "lblRS0"
        Me.lblRS0.Size = New System.Drawing.Size(370, 48)
        Me.lblRS0.TabIndex = 1
        Me.lblRS0.Text = "｢確定月｣を選択（チェック）すると、選択した月の仕訳伝票の入力・訂正ができなくなります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（仕訳伝票の確認はで" & _
    "きます。）"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "LockIconBig2.png")
        '
        'UltraToolTipManager1
        '
        Me.UltraToolTipManager1.ContainingControl = Me
        '
        'frmZaiSpShiwakeKakuteiTsukiSettei
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.btnKomonKakutei)
        Me.Controls.Add(Me.btnMitei)
        Me.Controls.Add(Me.btnKakutei)
        Me.Controls.Add(Me.dgdShiwakeKakuteiTsuki)
        Me.Controls.Add(Me.gpbRS)
        Me.Controls.Add(Me.lblRS0)
        Me.Controls.Add(Me.gpbKakuteiTsuki)
        Me.Name = "frmZaiSpShiwakeKakuteiTsukiSettei"
        Me.Text = "仕訳確定月設定"
        Me.UseExclusion = True
        Me.Controls.SetChildIndex(Me.gpbKakuteiTsuki, 0)
        Me.Controls.SetChildIndex(Me.lblRS0, 0)
        Me.Controls.SetChildIndex(Me.gpbRS, 0)
        Me.Controls.SetChildIndex(Me.dgdShiwakeKakuteiTsuki, 0)
        Me.Controls.SetChildIndex(Me.btnKakutei, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.btnMitei, 0)
        Me.Controls.SetChildIndex(Me.btnKomonKakutei, 0)
        Me.dgdShiwakeKakuteiTsuki.ResumeLayout(False)
        CType(Me.shtShiwakeKakuteiTsuki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKakuteiTsuki, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKakuteiTsuki.ResumeLayout(False)
        CType(Me.gpbRS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbRS.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
