<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiFwKamokuTaikeiMenu
    Inherits Jalnorex.Ixvorio.Framework.UI.MenuBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiFwKamokuTaikeiMenu))
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.JalnorexQuickHelp1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexQuickHelp()
        Me.lblCommonMasterSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKomokuGuideSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.gpbCenter = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.btnKoteiHiritsuInput = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnSyuturyokuSetteiInput = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnTekiyoInput = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnKamokuInput = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.pnlStripe = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.picEpapLogo = New Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox()
        CType(Me.gpbCenter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbCenter.SuspendLayout()
        Me.pnlStripe.SuspendLayout()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        Me.uclBaseHeader.IsDisplayKomonInfo = False
        '
        'JalnorexQuickHelp1
        '
        Me.JalnorexQuickHelp1.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexQuickHelp1.Location = New System.Drawing.Point(165, 546)
        Me.JalnorexQuickHelp1.Name = "JalnorexQuickHelp1"
        Me.JalnorexQuickHelp1.Q1Text = "科目体系(原本)"
        Me.JalnorexQuickHelp1.Q2Enabled = False
        Me.JalnorexQuickHelp1.Q3Enabled = False
        Me.JalnorexQuickHelp1.Q4Enabled = True
        Me.JalnorexQuickHelp1.Q4Text = "Ｑ＆Ａ"
        Me.JalnorexQuickHelp1.Size = New System.Drawing.Size(658, 72)
        Me.JalnorexQuickHelp1.TabIndex = 6
        '
        'lblCommonMasterSettei
        '
        Appearance1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(6, Byte), Integer))
        Me.lblCommonMasterSettei.Appearance = Appearance1
        Me.lblCommonMasterSettei.Font = New System.Drawing.Font("HG創英角ｺﾞｼｯｸUB", 32.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCommonMasterSettei.Location = New System.Drawing.Point(289, 23)
        Me.lblCommonMasterSettei.Name = "lblCommonMasterSettei"
        Me.lblCommonMasterSettei.Size = New System.Drawing.Size(449, 50)
        Me.lblCommonMasterSettei.TabIndex = 12
        Me.lblCommonMasterSettei.Text = "科目体系登録・訂正"
        '
        'lblKomokuGuideSettei
        '
        Appearance2.ImageBackground = CType(resources.GetObject("Appearance2.ImageBackground"), System.Drawing.Image)
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKomokuGuideSettei.Appearance = Appearance2
        Me.lblKomokuGuideSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuGuideSettei.Location = New System.Drawing.Point(368, 160)
        Me.lblKomokuGuideSettei.Name = "lblKomokuGuideSettei"
        Me.lblKomokuGuideSettei.Size = New System.Drawing.Size(280, 38)
        Me.lblKomokuGuideSettei.TabIndex = 36
        Me.lblKomokuGuideSettei.Text = "科目体系（原本）情報設定"
        '
        'gpbCenter
        '
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbCenter.ContentAreaAppearance = Appearance3
        Me.gpbCenter.Controls.Add(Me.btnKoteiHiritsuInput)
        Me.gpbCenter.Controls.Add(Me.btnSyuturyokuSetteiInput)
        Me.gpbCenter.Controls.Add(Me.btnTekiyoInput)
        Me.gpbCenter.Controls.Add(Me.btnKamokuInput)
        Appearance4.ForeColor = System.Drawing.Color.Blue
        Me.gpbCenter.HeaderAppearance = Appearance4
        Me.gpbCenter.Location = New System.Drawing.Point(368, 192)
        Me.gpbCenter.Name = "gpbCenter"
        Me.gpbCenter.Size = New System.Drawing.Size(280, 256)
        Me.gpbCenter.TabIndex = 2
        '
        'btnKoteiHiritsuInput
        '
        Appearance5.TextHAlignAsString = "Left"
        Me.btnKoteiHiritsuInput.Appearance = Appearance5
        Me.btnKoteiHiritsuInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnKoteiHiritsuInput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnKoteiHiritsuInput.ExecuteEnterClick = False
        Me.btnKoteiHiritsuInput.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnKoteiHiritsuInput.FormID = "frmZaiKbKoteihiHiritsuGenponInput"
        Me.btnKoteiHiritsuInput.Location = New System.Drawing.Point(8, 112)
        Me.btnKoteiHiritsuInput.MenuNumber = "04"
        Me.btnKoteiHiritsuInput.Name = "btnKoteiHiritsuInput"
        Me.btnKoteiHiritsuInput.Size = New System.Drawing.Size(264, 28)
        Me.btnKoteiHiritsuInput.TabIndex = 2
        Me.btnKoteiHiritsuInput.Text = " 04 固定費比率登録・訂正"
        Me.btnKoteiHiritsuInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnSyuturyokuSetteiInput
        '
        Appearance6.TextHAlignAsString = "Left"
        Me.btnSyuturyokuSetteiInput.Appearance = Appearance6
        Me.btnSyuturyokuSetteiInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnSyuturyokuSetteiInput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnSyuturyokuSetteiInput.ExecuteEnterClick = False
        Me.btnSyuturyokuSetteiInput.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSyuturyokuSetteiInput.FormID = "frmZaiSpShosaiOutputSetteiGenponInput"
        Me.btnSyuturyokuSetteiInput.Location = New System.Drawing.Point(8, 144)
        Me.btnSyuturyokuSetteiInput.MenuNumber = "05"
        Me.btnSyuturyokuSetteiInput.Name = "btnSyuturyokuSetteiInput"
        Me.btnSyuturyokuSetteiInput.Size = New System.Drawing.Size(264, 28)
        Me.btnSyuturyokuSetteiInput.TabIndex = 3
        Me.btnSyuturyokuSetteiInput.Text = " 05 詳細出力設定登録・訂正"
        Me.btnSyuturyokuSetteiInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnTekiyoInput
        '
        Appearance7.TextHAlignAsString = "Left"
        Me.btnTekiyoInput.Appearance = Appearance7
        Me.btnTekiyoInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnTekiyoInput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnTekiyoInput.ExecuteEnterClick = False
        Me.btnTekiyoInput.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnTekiyoInput.FormID = "frmZaiMsTekiyoGenponInput"
        Me.btnTekiyoInput.Location = New System.Drawing.Point(8, 48)
        Me.btnTekiyoInput.MenuNumber = "02"
        Me.btnTekiyoInput.Name = "btnTekiyoInput"
        Me.btnTekiyoInput.Size = New System.Drawing.Size(264, 28)
        Me.btnTekiyoInput.TabIndex = 1
        Me.btnTekiyoInput.Text = " 02 摘要登録・訂正"
        Me.btnTekiyoInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnKamokuInput
        '
        Appearance8.TextHAlignAsString = "Left"
        Me.btnKamokuInput.Appearance = Appearance8
        Me.btnKamokuInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnKamokuInput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnKamokuInput.ExecuteEnterClick = False
        Me.btnKamokuInput.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnKamokuInput.FormID = "frmZaiMsKanjoKamokuGenponInput"
        Me.btnKamokuInput.Location = New System.Drawing.Point(8, 16)
        Me.btnKamokuInput.MenuNumber = "01"
        Me.btnKamokuInput.Name = "btnKamokuInput"
        Me.btnKamokuInput.Size = New System.Drawing.Size(264, 28)
        Me.btnKamokuInput.TabIndex = 0
        Me.btnKamokuInput.Text = " 01 勘定科目情報登録・訂正"
        Me.btnKamokuInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'pnlStripe
        '
        Me.pnlStripe.BackColor = System.Drawing.Color.Transparent
        Me.pnlStripe.BackgroundImage = CType(resources.GetObject("pnlStripe.BackgroundImage"), System.Drawing.Image)
        Me.pnlStripe.Controls.Add(Me.picEpapLogo)
        Me.pnlStripe.Controls.Add(Me.lblCommonMasterSettei)
        Me.pnlStripe.Location = New System.Drawing.Point(0, 40)
        Me.pnlStripe.Name = "pnlStripe"
        Me.pnlStripe.Size = New System.Drawing.Size(1016, 89)
        Me.pnlStripe.TabIndex = 37
        '
        'picEpapLogo
        '
        Me.picEpapLogo.BackColor = System.Drawing.Color.Transparent
        Me.picEpapLogo.BorderShadowColor = System.Drawing.Color.Empty
        Me.picEpapLogo.Image = resources.GetObject("picEpapLogo.Image")
        Me.picEpapLogo.ImageTransparentColor = System.Drawing.Color.White
        Me.picEpapLogo.Location = New System.Drawing.Point(20, 16)
        Me.picEpapLogo.Name = "picEpapLogo"
        Me.picEpapLogo.Size = New System.Drawing.Size(162, 53)
        Me.picEpapLogo.TabIndex = 0
        '
        'frmZaiFwKamokuTaikeiMenu
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlStripe)
        Me.Controls.Add(Me.lblKomokuGuideSettei)
        Me.Controls.Add(Me.gpbCenter)
        Me.Controls.Add(Me.JalnorexQuickHelp1)
        Me.Name = "frmZaiFwKamokuTaikeiMenu"
        Me.Text = "科目体系登録・訂正"
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.JalnorexQuickHelp1, 0)
        Me.Controls.SetChildIndex(Me.gpbCenter, 0)
        Me.Controls.SetChildIndex(Me.lblKomokuGuideSettei, 0)
        Me.Controls.SetChildIndex(Me.staMenu, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.pnlStripe, 0)
        CType(Me.gpbCenter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbCenter.ResumeLayout(False)
        Me.pnlStripe.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents JalnorexQuickHelp1 As Jalnorex.Ixvorio.Framework.UI.JalnorexQuickHelp
    Friend WithEvents lblCommonMasterSettei As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents gpbCenter As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKomokuGuideSettei As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexFunctionControl1 As Jalnorex.Ixvorio.Framework.UI.JalnorexFunctionControl
    Friend WithEvents btnSyuturyokuSetteiInput As Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton
    Friend WithEvents btnTekiyoInput As Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton
    Friend WithEvents btnKamokuInput As Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton
    Friend WithEvents btnKoteiHiritsuInput As Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton
    Friend WithEvents pnlStripe As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents picEpapLogo As Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox
End Class
