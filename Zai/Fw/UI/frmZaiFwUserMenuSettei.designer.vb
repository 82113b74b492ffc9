Imports Jalnorex.Ixvorio.Framework.UI
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiFwUserMenuSettei
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiFwUserMenuSettei))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim SheetToolTipDataCollection1 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.cmbHyojiMenu = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.pnlPage = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.btnKakunin = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.picHaikei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox()
        Me.btnAdd = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.dgdUserSettei = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtUserSetteiMenu = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx()
        Me.gpbKoteiGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.gpbSetteiTani = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.lblJimushoChuki2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.optJimusho = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.lblUserIDChuki2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.optUserID = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.lblUserIDChuki1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblJimushoChuki1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        CType(Me.cmbHyojiMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdUserSettei.SuspendLayout()
        CType(Me.shtUserSetteiMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKoteiGuide.SuspendLayout()
        CType(Me.gpbSetteiTani, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSetteiTani.SuspendLayout()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.GyomuName = "財務ユーザ設定メニュー登録・訂正処理"
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        Me.uclBaseHeader.TabIndex = 5
        Me.uclBaseHeader.TabStop = True
        '
        'staBaseStatusBar
        '
        Me.staBaseStatusBar.Location = New System.Drawing.Point(0, 673)
        Me.staBaseStatusBar.Size = New System.Drawing.Size(1016, 23)
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.F3KeyText = "設定単位切　　替"
        Me.uclBaseFunction.F6KeyText = "追加"
        Me.uclBaseFunction.F8KeyText = "削除"
        Me.uclBaseFunction.F9KeyText = "ﾌﾟﾚﾋﾞｭｰ"
        Me.uclBaseFunction.Location = New System.Drawing.Point(0, 635)
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.Location = New System.Drawing.Point(896, 599)
        Me.btnBaseAffirmation.TabIndex = 4
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.FixGuideString = resources.GetString("uclBaseFixGuide.FixGuideString")
        Me.uclBaseFixGuide.Location = New System.Drawing.Point(0, 560)
        '
        'cmbHyojiMenu
        '
        Me.cmbHyojiMenu.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.cmbHyojiMenu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHyojiMenu.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbHyojiMenu.Location = New System.Drawing.Point(8, 56)
        Me.cmbHyojiMenu.MaxDropDownItems = 15
        Me.cmbHyojiMenu.Name = "cmbHyojiMenu"
        Me.cmbHyojiMenu.ScrollBarMode = CType(0, GrapeCity.Win.Input.ScrollBarMode)
        Me.cmbHyojiMenu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.cmbHyojiMenu.ShowScrollBar = False
        Me.cmbHyojiMenu.Size = New System.Drawing.Size(272, 20)
        Me.cmbHyojiMenu.TabIndex = 0
        Me.cmbHyojiMenu.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.cmbHyojiMenu.Value = ""
        '
        'pnlPage
        '
        Me.pnlPage.BackColor = System.Drawing.Color.FromArgb(237, 242, 242)
        Me.pnlPage.Location = New System.Drawing.Point(0, 96)
        Me.pnlPage.Name = "pnlPage"
        Me.pnlPage.Size = New System.Drawing.Size(600, 448)
        Me.pnlPage.TabIndex = 1
        '
        'btnKakunin
        '
        Me.btnKakunin.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKakunin.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnKakunin.ExecuteEnterClick = False
        Me.btnKakunin.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.btnKakunin.Location = New System.Drawing.Point(937, 629)
        Me.btnKakunin.Name = "btnKakunin"
        Me.btnKakunin.Size = New System.Drawing.Size(88, 32)
        Me.btnKakunin.TabIndex = 5
        Me.btnKakunin.Text = "確認"
        Me.btnKakunin.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'picHaikei
        '
        Appearance1.ImageHAlign = Infragistics.Win.HAlign.Right
        Me.picHaikei.Appearance = Appearance1
        Me.picHaikei.BorderShadowColor = System.Drawing.Color.Empty
        Me.picHaikei.Image = resources.GetObject("picHaikei.Image")
        Me.picHaikei.Location = New System.Drawing.Point(600, 120)
        Me.picHaikei.MaintainAspectRatio = False
        Me.picHaikei.Name = "picHaikei"
        Me.picHaikei.ScaleImage = Infragistics.Win.ScaleImage.Never
        Me.picHaikei.Size = New System.Drawing.Size(88, 408)
        Me.picHaikei.TabIndex = 2
        '
        'btnAdd
        '
        Me.btnAdd.AcceptsFocus = False
        Me.btnAdd.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnAdd.ExecuteEnterClick = False
        Me.btnAdd.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnAdd.Location = New System.Drawing.Point(608, 312)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(60, 30)
        Me.btnAdd.TabIndex = 1201
        Me.btnAdd.TabStop = False
        Me.btnAdd.Text = "追 加"
        Me.btnAdd.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'dgdUserSettei
        '
        Me.dgdUserSettei.AllowTabsResize = False
        Me.dgdUserSettei.AutoCalculate = False
        Me.dgdUserSettei.Controls.Add(Me.shtUserSetteiMenu)
        Me.dgdUserSettei.Location = New System.Drawing.Point(712, 144)
        Me.dgdUserSettei.Name = "dgdUserSettei"
        Me.dgdUserSettei.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdUserSettei.ShowTabs = False
        Me.dgdUserSettei.Size = New System.Drawing.Size(204, 364)
        Me.dgdUserSettei.SyncFormula = False
        Me.dgdUserSettei.TabFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdUserSettei.TabIndex = 3
        '
        'shtUserSetteiMenu
        '
        Me.shtUserSetteiMenu.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtUserSetteiMenu.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.shtUserSetteiMenu.Data = CType(resources.GetObject("shtUserSetteiMenu.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtUserSetteiMenu.EnterMoveDirection = CType(1, Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx.Direction)
        Me.shtUserSetteiMenu.HoldBackColor = System.Drawing.Color.Empty
        Me.shtUserSetteiMenu.HoldForeColor = System.Drawing.Color.Empty
        Me.shtUserSetteiMenu.Location = New System.Drawing.Point(2, 2)
        Me.shtUserSetteiMenu.Name = "shtUserSetteiMenu"
        Me.shtUserSetteiMenu.Size = New System.Drawing.Size(200, 360)
        Me.shtUserSetteiMenu.TabIndex = 4
        Me.shtUserSetteiMenu.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'gpbKoteiGuide
        '
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(217, 217, 182)
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Me.gpbKoteiGuide.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = Appearance2
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 633)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(914, 74)
        Me.gpbKoteiGuide.TabIndex = 1205
        '
        'lblKoteiGuide
        '
        Me.lblKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblKoteiGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.lblKoteiGuide.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKoteiGuide.Location = New System.Drawing.Point(2, 3)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(914, 74)
        Me.lblKoteiGuide.TabIndex = 33
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'gpbSetteiTani
        '
        Me.gpbSetteiTani.Controls.Add(Me.lblJimushoChuki2)
        Me.gpbSetteiTani.Controls.Add(Me.optJimusho)
        Me.gpbSetteiTani.Controls.Add(Me.lblUserIDChuki2)
        Me.gpbSetteiTani.Controls.Add(Me.optUserID)
        Me.gpbSetteiTani.Controls.Add(Me.lblUserIDChuki1)
        Me.gpbSetteiTani.Controls.Add(Me.lblJimushoChuki1)
        Me.gpbSetteiTani.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance3.ForeColor = System.Drawing.Color.Blue
        Me.gpbSetteiTani.HeaderAppearance = Appearance3
        Me.gpbSetteiTani.Location = New System.Drawing.Point(645, 39)
        Me.gpbSetteiTani.Name = "gpbSetteiTani"
        Me.gpbSetteiTani.Size = New System.Drawing.Size(361, 99)
        Me.gpbSetteiTani.TabIndex = 1209
        Me.gpbSetteiTani.Text = "ユーザ設定メニューの設定単位（ユーザＩＤ単位）"
        '
        'lblJimushoChuki2
        '
        Appearance4.ForeColor = System.Drawing.Color.Black
        Me.lblJimushoChuki2.Appearance = Appearance4
        Me.lblJimushoChuki2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJimushoChuki2.Location = New System.Drawing.Point(139, 52)
        Me.lblJimushoChuki2.Name = "lblJimushoChuki2"
        Me.lblJimushoChuki2.Size = New System.Drawing.Size(210, 21)
        Me.lblJimushoChuki2.TabIndex = 1212
        Me.lblJimushoChuki2.Text = "：事務所共通の設定を使用する"
        '
        'optJimusho
        '
        Me.optJimusho.AutoSize = True
        Me.optJimusho.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optJimusho.Location = New System.Drawing.Point(22, 23)
        Me.optJimusho.Name = "optJimusho"
        Me.optJimusho.Size = New System.Drawing.Size(100, 19)
        Me.optJimusho.TabIndex = 1206
        Me.optJimusho.Text = "事務所単位"
        Me.optJimusho.UseVisualStyleBackColor = True
        '
        'lblUserIDChuki2
        '
        Appearance5.ForeColor = System.Drawing.Color.Black
        Me.lblUserIDChuki2.Appearance = Appearance5
        Me.lblUserIDChuki2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUserIDChuki2.Location = New System.Drawing.Point(139, 74)
        Me.lblUserIDChuki2.Name = "lblUserIDChuki2"
        Me.lblUserIDChuki2.Size = New System.Drawing.Size(216, 21)
        Me.lblUserIDChuki2.TabIndex = 1211
        Me.lblUserIDChuki2.Text = "：ユーザID毎の設定を使用する"
        '
        'optUserID
        '
        Me.optUserID.AutoSize = True
        Me.optUserID.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optUserID.Location = New System.Drawing.Point(128, 23)
        Me.optUserID.Name = "optUserID"
        Me.optUserID.Size = New System.Drawing.Size(105, 19)
        Me.optUserID.TabIndex = 1207
        Me.optUserID.Text = "ユーザID単位"
        Me.optUserID.UseVisualStyleBackColor = True
        '
        'lblUserIDChuki1
        '
        Appearance6.ForeColor = System.Drawing.Color.Black
        Me.lblUserIDChuki1.Appearance = Appearance6
        Me.lblUserIDChuki1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUserIDChuki1.Location = New System.Drawing.Point(44, 74)
        Me.lblUserIDChuki1.Name = "lblUserIDChuki1"
        Me.lblUserIDChuki1.Size = New System.Drawing.Size(102, 21)
        Me.lblUserIDChuki1.TabIndex = 1210
        Me.lblUserIDChuki1.Text = "ユーザID単位"
        '
        'lblJimushoChuki1
        '
        Appearance7.ForeColor = System.Drawing.Color.Black
        Me.lblJimushoChuki1.Appearance = Appearance7
        Me.lblJimushoChuki1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJimushoChuki1.Location = New System.Drawing.Point(41, 52)
        Me.lblJimushoChuki1.Name = "lblJimushoChuki1"
        Me.lblJimushoChuki1.Size = New System.Drawing.Size(97, 21)
        Me.lblJimushoChuki1.TabIndex = 1209
        Me.lblJimushoChuki1.Text = "事務所単位"
        '
        'frmZaiFwUserMenuSettei
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.gpbSetteiTani)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.dgdUserSettei)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.picHaikei)
        Me.Controls.Add(Me.pnlPage)
        Me.Controls.Add(Me.btnKakunin)
        Me.Controls.Add(Me.cmbHyojiMenu)
        Me.Name = "frmZaiFwUserMenuSettei"
        Me.Text = "財務ユーザ設定メニュー登録・訂正処理"
        Me.UseExclusion = True
        Me.Controls.SetChildIndex(Me.cmbHyojiMenu, 0)
        Me.Controls.SetChildIndex(Me.btnKakunin, 0)
        Me.Controls.SetChildIndex(Me.pnlPage, 0)
        Me.Controls.SetChildIndex(Me.picHaikei, 0)
        Me.Controls.SetChildIndex(Me.btnAdd, 0)
        Me.Controls.SetChildIndex(Me.dgdUserSettei, 0)
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.gpbSetteiTani, 0)
        CType(Me.cmbHyojiMenu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdUserSettei.ResumeLayout(False)
        CType(Me.shtUserSetteiMenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        CType(Me.gpbSetteiTani, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSetteiTani.ResumeLayout(False)
        Me.gpbSetteiTani.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnKakunin As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents cmbHyojiMenu As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Friend WithEvents dgdUserSettei As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents gpbKoteiGuide As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents pnlPage As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents picHaikei As Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox
    Friend WithEvents btnAdd As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents gpbSetteiTani As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblJimushoChuki2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents optJimusho As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents lblUserIDChuki2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents optUserID As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents lblUserIDChuki1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblJimushoChuki1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents shtUserSetteiMenu As Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
End Class
