Partial Class frmZaiFwUserMenuPreview
    Inherits Jalnorex.Ixvorio.Framework.UI.MenuBase

    Private components As System.ComponentModel.IContainer

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents pnlPage As Framework.UI.JalnorexPanel
    Friend WithEvents btnMenu0 As Framework.UI.JalnorexMenuButton
    Friend WithEvents JalnorexPanel1 As Framework.UI.JalnorexPanel
    Friend WithEvents picTitle As Framework.UI.JalnorexPictureBox
    Friend WithEvents imgSystemLogo As Framework.UI.JalnorexPictureBox
    Friend WithEvents gpbMenuList As Framework.UI.JalnorexGroupBox
    Friend WithEvents pnlMenuList As Framework.UI.JalnorexPanel
    Friend WithEvents btnMenu13 As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnMenu10 As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnMenu9 As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnMenu7 As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnMenu6 As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnMenu5 As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnMenu4 As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnMenu3 As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnMenu2 As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnMenu1 As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnMenu8 As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnMenu11 As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnMenu12 As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnMenu14 As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnMenu15 As Framework.UI.JalnorexMenuButton
    Friend WithEvents JalnorexLabel1 As Framework.UI.JalnorexLabel

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiFwUserMenuPreview))
        Dim Appearance1001 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1000 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.pnlPage = New Framework.UI.JalnorexPanel()
        Me.btnMenu0 = New Framework.UI.JalnorexMenuButton()
        Me.JalnorexPanel1 = New Framework.UI.JalnorexPanel()
        Me.picTitle = New Framework.UI.JalnorexPictureBox()
        Me.imgSystemLogo = New Framework.UI.JalnorexPictureBox()
        Me.gpbMenuList = New Framework.UI.JalnorexGroupBox()
        Me.pnlMenuList = New Framework.UI.JalnorexPanel()
        Me.btnMenu15 = New Framework.UI.JalnorexMenuButton()
        Me.btnMenu14 = New Framework.UI.JalnorexMenuButton()
        Me.btnMenu12 = New Framework.UI.JalnorexMenuButton()
        Me.btnMenu11 = New Framework.UI.JalnorexMenuButton()
        Me.btnMenu8 = New Framework.UI.JalnorexMenuButton()
        Me.btnMenu1 = New Framework.UI.JalnorexMenuButton()
        Me.btnMenu2 = New Framework.UI.JalnorexMenuButton()
        Me.btnMenu3 = New Framework.UI.JalnorexMenuButton()
        Me.btnMenu4 = New Framework.UI.JalnorexMenuButton()
        Me.btnMenu5 = New Framework.UI.JalnorexMenuButton()
        Me.btnMenu6 = New Framework.UI.JalnorexMenuButton()
        Me.btnMenu7 = New Framework.UI.JalnorexMenuButton()
        Me.btnMenu9 = New Framework.UI.JalnorexMenuButton()
        Me.btnMenu10 = New Framework.UI.JalnorexMenuButton()
        Me.btnMenu13 = New Framework.UI.JalnorexMenuButton()
        Me.JalnorexLabel1 = New Framework.UI.JalnorexLabel()
        Me.JalnorexPanel1.SuspendLayout()
        CType(Me.gpbMenuList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbMenuList.SuspendLayout()
        Me.pnlMenuList.SuspendLayout()
        Me.SuspendLayout()
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F1Enabled = False
        Me.uclBaseFunction.F1KeyText = ""
        Me.uclBaseFunction.SF12Enabled = False
        Me.uclBaseFunction.SF12KeyText = ""
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'pnlPage
        '
        Me.pnlPage.Location = New System.Drawing.Point(368, 104)
        Me.pnlPage.Name = "pnlPage"
        Me.pnlPage.Size = New System.Drawing.Size(600, 448)
        Me.pnlPage.TabIndex = 2
        '
        'btnMenu0
        '
        Appearance1.TextHAlignAsString = "Left"
        Me.btnMenu0.Appearance = Appearance1
        Me.btnMenu0.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnMenu0.ExecuteEnterClick = False
        Me.btnMenu0.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.btnMenu0.FunctionID = "ZaiF"
        Me.btnMenu0.Location = New System.Drawing.Point(8, 8)
        Me.btnMenu0.MenuNumber = "00"
        Me.btnMenu0.Name = "btnMenu0"
        Me.btnMenu0.Size = New System.Drawing.Size(265, 26)
        Me.btnMenu0.TabIndex = 0
        Me.btnMenu0.Text = " 00 ユーザ設定メニュー"
        Me.btnMenu0.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.BackgroundImage = CType(resources.GetObject("JalnorexPanel1.BackgroundImage"), System.Drawing.Image)
        Me.JalnorexPanel1.Controls.Add(Me.picTitle)
        Me.JalnorexPanel1.Controls.Add(Me.imgSystemLogo)
        Me.JalnorexPanel1.Location = New System.Drawing.Point(0, 32)
        Me.JalnorexPanel1.Name = "JalnorexPanel1"
        Me.JalnorexPanel1.Size = New System.Drawing.Size(1016, 64)
        Me.JalnorexPanel1.TabIndex = 56
        '
        'picTitle
        '
        Me.picTitle.BackColor = System.Drawing.Color.Transparent
        Me.picTitle.BorderShadowColor = System.Drawing.Color.Empty
        Me.picTitle.Image = CType(resources.GetObject("picTitle.Image"), Object)
        Me.picTitle.ImageTransparentColor = System.Drawing.Color.White
        Me.picTitle.Location = New System.Drawing.Point(308, 15)
        Me.picTitle.Name = "picTitle"
        Me.picTitle.Size = New System.Drawing.Size(400, 35)
        Me.picTitle.TabIndex = 57
        '
        'imgSystemLogo
        '
        Me.imgSystemLogo.BackColor = System.Drawing.Color.Transparent
        Me.imgSystemLogo.BorderShadowColor = System.Drawing.Color.Empty
        Me.imgSystemLogo.Image = CType(resources.GetObject("imgSystemLogo.Image"), Object)
        Me.imgSystemLogo.ImageTransparentColor = System.Drawing.Color.White
        Me.imgSystemLogo.Location = New System.Drawing.Point(16, 10)
        Me.imgSystemLogo.Name = "imgSystemLogo"
        Me.imgSystemLogo.Size = New System.Drawing.Size(130, 43)
        Me.imgSystemLogo.TabIndex = 0
        '
        'gpbMenuList
        '
        Appearance1001.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbMenuList.ContentAreaAppearance = Appearance1001
        Me.gpbMenuList.Controls.Add(Me.pnlMenuList)
        Appearance1000.ForeColor = System.Drawing.Color.Blue
        Me.gpbMenuList.HeaderAppearance = Appearance1000
        Me.gpbMenuList.Location = New System.Drawing.Point(48, 112)
        Me.gpbMenuList.Name = "gpbMenuList"
        Me.gpbMenuList.Size = New System.Drawing.Size(304, 436)
        Me.gpbMenuList.TabIndex = 1
        '
        'pnlMenuList
        '
        Me.pnlMenuList.AutoScroll = True
        Me.pnlMenuList.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.pnlMenuList.Controls.Add(Me.btnMenu15)
        Me.pnlMenuList.Controls.Add(Me.btnMenu14)
        Me.pnlMenuList.Controls.Add(Me.btnMenu12)
        Me.pnlMenuList.Controls.Add(Me.btnMenu11)
        Me.pnlMenuList.Controls.Add(Me.btnMenu8)
        Me.pnlMenuList.Controls.Add(Me.btnMenu0)
        Me.pnlMenuList.Controls.Add(Me.btnMenu1)
        Me.pnlMenuList.Controls.Add(Me.btnMenu2)
        Me.pnlMenuList.Controls.Add(Me.btnMenu3)
        Me.pnlMenuList.Controls.Add(Me.btnMenu4)
        Me.pnlMenuList.Controls.Add(Me.btnMenu5)
        Me.pnlMenuList.Controls.Add(Me.btnMenu6)
        Me.pnlMenuList.Controls.Add(Me.btnMenu7)
        Me.pnlMenuList.Controls.Add(Me.btnMenu9)
        Me.pnlMenuList.Controls.Add(Me.btnMenu10)
        Me.pnlMenuList.Controls.Add(Me.btnMenu13)
        Me.pnlMenuList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMenuList.Location = New System.Drawing.Point(3, 3)
        Me.pnlMenuList.Name = "pnlMenuList"
        Me.pnlMenuList.Size = New System.Drawing.Size(298, 430)
        Me.pnlMenuList.TabIndex = 0
        '
        'btnMenu15
        '
        Appearance7.TextHAlignAsString = "Left"
        Me.btnMenu15.Appearance = Appearance7
        Me.btnMenu15.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnMenu15.ExecuteEnterClick = False
        Me.btnMenu15.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.btnMenu15.FunctionID = "ZaiF"
        Me.btnMenu15.Location = New System.Drawing.Point(8, 398)
        Me.btnMenu15.MenuNumber = "09"
        Me.btnMenu15.Name = "btnMenu15"
        Me.btnMenu15.Size = New System.Drawing.Size(265, 26)
        Me.btnMenu15.TabIndex = 15
        Me.btnMenu15.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnMenu14
        '
        Appearance13.TextHAlignAsString = "Left"
        Me.btnMenu14.Appearance = Appearance13
        Me.btnMenu14.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnMenu14.ExecuteEnterClick = False
        Me.btnMenu14.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.btnMenu14.FunctionID = "ZaiF"
        Me.btnMenu14.Location = New System.Drawing.Point(8, 372)
        Me.btnMenu14.MenuNumber = "09"
        Me.btnMenu14.Name = "btnMenu14"
        Me.btnMenu14.Size = New System.Drawing.Size(265, 26)
        Me.btnMenu14.TabIndex = 14
        Me.btnMenu14.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnMenu12
        '
        Appearance19.TextHAlignAsString = "Left"
        Me.btnMenu12.Appearance = Appearance19
        Me.btnMenu12.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnMenu12.ExecuteEnterClick = False
        Me.btnMenu12.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.btnMenu12.FunctionID = "ZaiF"
        Me.btnMenu12.Location = New System.Drawing.Point(8, 320)
        Me.btnMenu12.MenuNumber = "09"
        Me.btnMenu12.Name = "btnMenu12"
        Me.btnMenu12.Size = New System.Drawing.Size(265, 26)
        Me.btnMenu12.TabIndex = 12
        Me.btnMenu12.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnMenu11
        '
        Appearance25.TextHAlignAsString = "Left"
        Me.btnMenu11.Appearance = Appearance25
        Me.btnMenu11.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnMenu11.ExecuteEnterClick = False
        Me.btnMenu11.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.btnMenu11.FunctionID = "ZaiF"
        Me.btnMenu11.Location = New System.Drawing.Point(8, 294)
        Me.btnMenu11.MenuNumber = "09"
        Me.btnMenu11.Name = "btnMenu11"
        Me.btnMenu11.Size = New System.Drawing.Size(265, 26)
        Me.btnMenu11.TabIndex = 11
        Me.btnMenu11.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnMenu8
        '
        Appearance31.TextHAlignAsString = "Left"
        Me.btnMenu8.Appearance = Appearance31
        Me.btnMenu8.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnMenu8.ExecuteEnterClick = False
        Me.btnMenu8.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.btnMenu8.FunctionID = "ZaiF"
        Me.btnMenu8.Location = New System.Drawing.Point(8, 216)
        Me.btnMenu8.MenuNumber = "09"
        Me.btnMenu8.Name = "btnMenu8"
        Me.btnMenu8.Size = New System.Drawing.Size(265, 26)
        Me.btnMenu8.TabIndex = 8
        Me.btnMenu8.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnMenu1
        '
        Appearance37.TextHAlignAsString = "Left"
        Me.btnMenu1.Appearance = Appearance37
        Me.btnMenu1.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnMenu1.ExecuteEnterClick = False
        Me.btnMenu1.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.btnMenu1.FunctionID = "ZaiF"
        Me.btnMenu1.Location = New System.Drawing.Point(8, 34)
        Me.btnMenu1.MenuNumber = "01"
        Me.btnMenu1.Name = "btnMenu1"
        Me.btnMenu1.Size = New System.Drawing.Size(265, 26)
        Me.btnMenu1.TabIndex = 1
        Me.btnMenu1.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnMenu2
        '
        Appearance43.TextHAlignAsString = "Left"
        Me.btnMenu2.Appearance = Appearance43
        Me.btnMenu2.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnMenu2.ExecuteEnterClick = False
        Me.btnMenu2.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.btnMenu2.FunctionID = "ZaiF"
        Me.btnMenu2.Location = New System.Drawing.Point(8, 60)
        Me.btnMenu2.MenuNumber = "02"
        Me.btnMenu2.Name = "btnMenu2"
        Me.btnMenu2.Size = New System.Drawing.Size(265, 26)
        Me.btnMenu2.TabIndex = 2
        Me.btnMenu2.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnMenu3
        '
        Appearance14.TextHAlignAsString = "Left"
        Me.btnMenu3.Appearance = Appearance14
        Me.btnMenu3.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnMenu3.ExecuteEnterClick = False
        Me.btnMenu3.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.btnMenu3.FunctionID = "ZaiF"
        Me.btnMenu3.Location = New System.Drawing.Point(8, 86)
        Me.btnMenu3.MenuNumber = "03"
        Me.btnMenu3.Name = "btnMenu3"
        Me.btnMenu3.Size = New System.Drawing.Size(265, 26)
        Me.btnMenu3.TabIndex = 3
        Me.btnMenu3.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnMenu4
        '
        Appearance4.TextHAlignAsString = "Left"
        Me.btnMenu4.Appearance = Appearance4
        Me.btnMenu4.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnMenu4.ExecuteEnterClick = False
        Me.btnMenu4.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.btnMenu4.FunctionID = "ZaiF"
        Me.btnMenu4.Location = New System.Drawing.Point(8, 112)
        Me.btnMenu4.MenuNumber = "04"
        Me.btnMenu4.Name = "btnMenu4"
        Me.btnMenu4.Size = New System.Drawing.Size(265, 26)
        Me.btnMenu4.TabIndex = 4
        Me.btnMenu4.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnMenu5
        '
        Appearance15.TextHAlignAsString = "Left"
        Me.btnMenu5.Appearance = Appearance15
        Me.btnMenu5.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnMenu5.ExecuteEnterClick = False
        Me.btnMenu5.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.btnMenu5.FunctionID = "ZaiF"
        Me.btnMenu5.Location = New System.Drawing.Point(8, 138)
        Me.btnMenu5.MenuNumber = "05"
        Me.btnMenu5.Name = "btnMenu5"
        Me.btnMenu5.Size = New System.Drawing.Size(265, 26)
        Me.btnMenu5.TabIndex = 5
        Me.btnMenu5.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnMenu6
        '
        Appearance5.TextHAlignAsString = "Left"
        Me.btnMenu6.Appearance = Appearance5
        Me.btnMenu6.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnMenu6.ExecuteEnterClick = False
        Me.btnMenu6.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.btnMenu6.FunctionID = "ZaiF"
        Me.btnMenu6.Location = New System.Drawing.Point(8, 164)
        Me.btnMenu6.MenuNumber = "06"
        Me.btnMenu6.Name = "btnMenu6"
        Me.btnMenu6.Size = New System.Drawing.Size(265, 26)
        Me.btnMenu6.TabIndex = 6
        Me.btnMenu6.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnMenu7
        '
        Appearance2.TextHAlignAsString = "Left"
        Me.btnMenu7.Appearance = Appearance2
        Me.btnMenu7.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnMenu7.ExecuteEnterClick = False
        Me.btnMenu7.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.btnMenu7.FunctionID = "ZaiF"
        Me.btnMenu7.Location = New System.Drawing.Point(8, 190)
        Me.btnMenu7.MenuNumber = "07"
        Me.btnMenu7.Name = "btnMenu7"
        Me.btnMenu7.Size = New System.Drawing.Size(265, 26)
        Me.btnMenu7.TabIndex = 7
        Me.btnMenu7.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnMenu9
        '
        Appearance3.TextHAlignAsString = "Left"
        Me.btnMenu9.Appearance = Appearance3
        Me.btnMenu9.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnMenu9.ExecuteEnterClick = False
        Me.btnMenu9.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.btnMenu9.FunctionID = "ZaiF"
        Me.btnMenu9.Location = New System.Drawing.Point(8, 242)
        Me.btnMenu9.MenuNumber = "09"
        Me.btnMenu9.Name = "btnMenu9"
        Me.btnMenu9.Size = New System.Drawing.Size(265, 26)
        Me.btnMenu9.TabIndex = 9
        Me.btnMenu9.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnMenu10
        '
        Appearance8.TextHAlignAsString = "Left"
        Me.btnMenu10.Appearance = Appearance8
        Me.btnMenu10.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnMenu10.ExecuteEnterClick = False
        Me.btnMenu10.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.btnMenu10.FunctionID = "ZaiF"
        Me.btnMenu10.Location = New System.Drawing.Point(8, 268)
        Me.btnMenu10.MenuNumber = "10"
        Me.btnMenu10.Name = "btnMenu10"
        Me.btnMenu10.Size = New System.Drawing.Size(265, 26)
        Me.btnMenu10.TabIndex = 10
        Me.btnMenu10.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnMenu13
        '
        Appearance6.TextHAlignAsString = "Left"
        Me.btnMenu13.Appearance = Appearance6
        Me.btnMenu13.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnMenu13.ExecuteEnterClick = False
        Me.btnMenu13.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.btnMenu13.FunctionID = "ZaiF"
        Me.btnMenu13.Location = New System.Drawing.Point(8, 346)
        Me.btnMenu13.MenuNumber = "13"
        Me.btnMenu13.Name = "btnMenu13"
        Me.btnMenu13.Size = New System.Drawing.Size(265, 26)
        Me.btnMenu13.TabIndex = 13
        Me.btnMenu13.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'JalnorexLabel1
        '
        Me.JalnorexLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.JalnorexLabel1.Location = New System.Drawing.Point(824, 568)
        Me.JalnorexLabel1.Name = "JalnorexLabel1"
        Me.JalnorexLabel1.Size = New System.Drawing.Size(128, 40)
        Me.JalnorexLabel1.TabIndex = 57
        '
        'frmZaiFwUserMenuPreview
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlPage)
        Me.Controls.Add(Me.JalnorexLabel1)
        Me.Controls.Add(Me.gpbMenuList)
        Me.Controls.Add(Me.JalnorexPanel1)
        Me.Name = "frmZaiFwUserMenuPreview"
        Me.Text = "ユーザー設定メニュープレビュー"
        Me.Controls.SetChildIndex(Me.JalnorexPanel1, 0)
        Me.Controls.SetChildIndex(Me.gpbMenuList, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLabel1, 0)
        Me.Controls.SetChildIndex(Me.staMenu, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.pnlPage, 0)
        Me.JalnorexPanel1.ResumeLayout(False)
        CType(Me.gpbMenuList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbMenuList.ResumeLayout(False)
        Me.pnlMenuList.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
