Partial Class ZaiFwMenuPageBumonKanri
    Inherits ZaiFwMenuPageBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiFwMenuPageBumonKanri))
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.gpbBumonKanriOutput = New Framework.UI.JalnorexGroupBox()
        Me.btnmnuBmGyosekiHyokaOutput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuBmHaifugakuOutput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuBmRengetsuOutput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuBmYosanKanriOutput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuBmSonnekiOutput = New ZaiFwMenuButton(Me.components)
        Me.lblBumonKanriOutput = New Framework.UI.JalnorexLabel()
        Me.gpbBumonInfo = New Framework.UI.JalnorexGroupBox()
        Me.btnmnuBmZandakaInput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuBmYosanInput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuBmHaifuritsuInput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuBmNinzuMensekiInput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuBmNinniShukeisakiInput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuBmHaifusakiInput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuBmInput = New ZaiFwMenuButton(Me.components)
        Me.lblBumonInfo = New Framework.UI.JalnorexLabel()
        Me.gpbBumonMotoChoOutput = New Framework.UI.JalnorexGroupBox()
        Me.btnmnuBmMotochoOutput = New ZaiFwMenuButton(Me.components)
        Me.lblBumonMotoChoOutput = New Framework.UI.JalnorexLabel()
        Me.gpbBumonKanriHikaku = New Framework.UI.JalnorexGroupBox()
        Me.btnmnuBmNikiHikakuSonnekiOutput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuBmSankiHikakuSonnekiOutput = New ZaiFwMenuButton(Me.components)
        Me.lblBumonKanriHikaku = New Framework.UI.JalnorexLabel()
        CType(Me.gpbBumonKanriOutput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbBumonKanriOutput.SuspendLayout()
        CType(Me.gpbBumonInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbBumonInfo.SuspendLayout()
        CType(Me.gpbBumonMotoChoOutput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbBumonMotoChoOutput.SuspendLayout()
        CType(Me.gpbBumonKanriHikaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbBumonKanriHikaku.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "部門管理処理"
        '
        'gpbBumonKanriOutput
        '
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbBumonKanriOutput.ContentAreaAppearance = Appearance1
        Me.gpbBumonKanriOutput.Controls.Add(Me.btnmnuBmGyosekiHyokaOutput)
        Me.gpbBumonKanriOutput.Controls.Add(Me.btnmnuBmHaifugakuOutput)
        Me.gpbBumonKanriOutput.Controls.Add(Me.btnmnuBmRengetsuOutput)
        Me.gpbBumonKanriOutput.Controls.Add(Me.btnmnuBmYosanKanriOutput)
        Me.gpbBumonKanriOutput.Controls.Add(Me.btnmnuBmSonnekiOutput)
        Me.gpbBumonKanriOutput.Controls.Add(Me.lblBumonKanriOutput)
        Appearance8.ForeColor = System.Drawing.Color.Blue
        Me.gpbBumonKanriOutput.HeaderAppearance = Appearance8
        Me.gpbBumonKanriOutput.Location = New System.Drawing.Point(304, 52)
        Me.gpbBumonKanriOutput.Name = "gpbBumonKanriOutput"
        Me.gpbBumonKanriOutput.Size = New System.Drawing.Size(280, 234)
        Me.gpbBumonKanriOutput.TabIndex = 3
        '
        'btnmnuBmGyosekiHyokaOutput
        '
        Appearance2.TextHAlignAsString = "Left"
        Me.btnmnuBmGyosekiHyokaOutput.Appearance = Appearance2
        Me.btnmnuBmGyosekiHyokaOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuBmGyosekiHyokaOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuBmGyosekiHyokaOutput.ExecuteEnterClick = False
        Me.btnmnuBmGyosekiHyokaOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuBmGyosekiHyokaOutput.Location = New System.Drawing.Point(8, 148)
        Me.btnmnuBmGyosekiHyokaOutput.MenuID = "mnuBmGyosekiHyokaOutput"
        Me.btnmnuBmGyosekiHyokaOutput.MenuNumber = "55"
        Me.btnmnuBmGyosekiHyokaOutput.Name = "btnmnuBmGyosekiHyokaOutput"
        Me.btnmnuBmGyosekiHyokaOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuBmGyosekiHyokaOutput.TabIndex = 5
        Me.btnmnuBmGyosekiHyokaOutput.Text = "btnmnuBmGyosekiHyokaOutput"
        Me.btnmnuBmGyosekiHyokaOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuBmHaifugakuOutput
        '
        Appearance3.TextHAlignAsString = "Left"
        Me.btnmnuBmHaifugakuOutput.Appearance = Appearance3
        Me.btnmnuBmHaifugakuOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuBmHaifugakuOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuBmHaifugakuOutput.ExecuteEnterClick = False
        Me.btnmnuBmHaifugakuOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuBmHaifugakuOutput.Location = New System.Drawing.Point(8, 122)
        Me.btnmnuBmHaifugakuOutput.MenuID = "mnuBmHaifugakuOutput"
        Me.btnmnuBmHaifugakuOutput.MenuNumber = "54"
        Me.btnmnuBmHaifugakuOutput.Name = "btnmnuBmHaifugakuOutput"
        Me.btnmnuBmHaifugakuOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuBmHaifugakuOutput.TabIndex = 4
        Me.btnmnuBmHaifugakuOutput.Text = "btnmnuBmHaifugakuOutput"
        Me.btnmnuBmHaifugakuOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuBmRengetsuOutput
        '
        Appearance4.TextHAlignAsString = "Left"
        Me.btnmnuBmRengetsuOutput.Appearance = Appearance4
        Me.btnmnuBmRengetsuOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuBmRengetsuOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuBmRengetsuOutput.ExecuteEnterClick = False
        Me.btnmnuBmRengetsuOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuBmRengetsuOutput.Location = New System.Drawing.Point(8, 96)
        Me.btnmnuBmRengetsuOutput.MenuID = "mnuBmRengetsuOutput"
        Me.btnmnuBmRengetsuOutput.MenuNumber = "53"
        Me.btnmnuBmRengetsuOutput.Name = "btnmnuBmRengetsuOutput"
        Me.btnmnuBmRengetsuOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuBmRengetsuOutput.TabIndex = 3
        Me.btnmnuBmRengetsuOutput.Text = "btnmnuBmRengetsuOutput"
        Me.btnmnuBmRengetsuOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuBmYosanKanriOutput
        '
        Appearance5.TextHAlignAsString = "Left"
        Me.btnmnuBmYosanKanriOutput.Appearance = Appearance5
        Me.btnmnuBmYosanKanriOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuBmYosanKanriOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuBmYosanKanriOutput.ExecuteEnterClick = False
        Me.btnmnuBmYosanKanriOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuBmYosanKanriOutput.Location = New System.Drawing.Point(8, 70)
        Me.btnmnuBmYosanKanriOutput.MenuID = "mnuBmYosanKanriOutput"
        Me.btnmnuBmYosanKanriOutput.MenuNumber = "52"
        Me.btnmnuBmYosanKanriOutput.Name = "btnmnuBmYosanKanriOutput"
        Me.btnmnuBmYosanKanriOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuBmYosanKanriOutput.TabIndex = 2
        Me.btnmnuBmYosanKanriOutput.Text = "btnmnuBmYosanKanriOutput"
        Me.btnmnuBmYosanKanriOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuBmSonnekiOutput
        '
        Appearance6.TextHAlignAsString = "Left"
        Me.btnmnuBmSonnekiOutput.Appearance = Appearance6
        Me.btnmnuBmSonnekiOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuBmSonnekiOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuBmSonnekiOutput.ExecuteEnterClick = False
        Me.btnmnuBmSonnekiOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuBmSonnekiOutput.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuBmSonnekiOutput.MenuID = "mnuBmSonnekiOutput"
        Me.btnmnuBmSonnekiOutput.MenuNumber = "51"
        Me.btnmnuBmSonnekiOutput.Name = "btnmnuBmSonnekiOutput"
        Me.btnmnuBmSonnekiOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuBmSonnekiOutput.TabIndex = 1
        Me.btnmnuBmSonnekiOutput.Text = "btnmnuBmSonnekiOutput"
        Me.btnmnuBmSonnekiOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblBumonKanriOutput
        '
        Appearance7.ImageBackground = CType(resources.GetObject("Appearance7.ImageBackground"), System.Drawing.Image)
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblBumonKanriOutput.Appearance = Appearance7
        Me.lblBumonKanriOutput.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBumonKanriOutput.Location = New System.Drawing.Point(0, 2)
        Me.lblBumonKanriOutput.Name = "lblBumonKanriOutput"
        Me.lblBumonKanriOutput.Size = New System.Drawing.Size(280, 38)
        Me.lblBumonKanriOutput.TabIndex = 0
        Me.lblBumonKanriOutput.Text = "部門別管理資料出力"
        '
        'gpbBumonInfo
        '
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbBumonInfo.ContentAreaAppearance = Appearance9
        Me.gpbBumonInfo.Controls.Add(Me.btnmnuBmZandakaInput)
        Me.gpbBumonInfo.Controls.Add(Me.btnmnuBmYosanInput)
        Me.gpbBumonInfo.Controls.Add(Me.btnmnuBmHaifuritsuInput)
        Me.gpbBumonInfo.Controls.Add(Me.btnmnuBmNinzuMensekiInput)
        Me.gpbBumonInfo.Controls.Add(Me.btnmnuBmNinniShukeisakiInput)
        Me.gpbBumonInfo.Controls.Add(Me.btnmnuBmHaifusakiInput)
        Me.gpbBumonInfo.Controls.Add(Me.btnmnuBmInput)
        Me.gpbBumonInfo.Controls.Add(Me.lblBumonInfo)
        Appearance18.ForeColor = System.Drawing.Color.Blue
        Me.gpbBumonInfo.HeaderAppearance = Appearance18
        Me.gpbBumonInfo.Location = New System.Drawing.Point(8, 52)
        Me.gpbBumonInfo.Name = "gpbBumonInfo"
        Me.gpbBumonInfo.Size = New System.Drawing.Size(280, 234)
        Me.gpbBumonInfo.TabIndex = 1
        '
        'btnmnuBmZandakaInput
        '
        Appearance10.TextHAlignAsString = "Left"
        Me.btnmnuBmZandakaInput.Appearance = Appearance10
        Me.btnmnuBmZandakaInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuBmZandakaInput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuBmZandakaInput.ExecuteEnterClick = False
        Me.btnmnuBmZandakaInput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuBmZandakaInput.Location = New System.Drawing.Point(8, 200)
        Me.btnmnuBmZandakaInput.MenuID = "mnuBmZandakaInput"
        Me.btnmnuBmZandakaInput.MenuNumber = "37"
        Me.btnmnuBmZandakaInput.Name = "btnmnuBmZandakaInput"
        Me.btnmnuBmZandakaInput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuBmZandakaInput.TabIndex = 7
        Me.btnmnuBmZandakaInput.Text = "btnmnuBmZandakaInput"
        Me.btnmnuBmZandakaInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuBmYosanInput
        '
        Appearance11.TextHAlignAsString = "Left"
        Me.btnmnuBmYosanInput.Appearance = Appearance11
        Me.btnmnuBmYosanInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuBmYosanInput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuBmYosanInput.ExecuteEnterClick = False
        Me.btnmnuBmYosanInput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuBmYosanInput.Location = New System.Drawing.Point(8, 174)
        Me.btnmnuBmYosanInput.MenuID = "mnuBmYosanInput"
        Me.btnmnuBmYosanInput.MenuNumber = "36"
        Me.btnmnuBmYosanInput.Name = "btnmnuBmYosanInput"
        Me.btnmnuBmYosanInput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuBmYosanInput.TabIndex = 6
        Me.btnmnuBmYosanInput.Text = "btnmnuBmYosanInput"
        Me.btnmnuBmYosanInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuBmHaifuritsuInput
        '
        Appearance12.TextHAlignAsString = "Left"
        Me.btnmnuBmHaifuritsuInput.Appearance = Appearance12
        Me.btnmnuBmHaifuritsuInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuBmHaifuritsuInput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuBmHaifuritsuInput.ExecuteEnterClick = False
        Me.btnmnuBmHaifuritsuInput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuBmHaifuritsuInput.Location = New System.Drawing.Point(8, 148)
        Me.btnmnuBmHaifuritsuInput.MenuID = "mnuBmHaifuritsuInput"
        Me.btnmnuBmHaifuritsuInput.MenuNumber = "35"
        Me.btnmnuBmHaifuritsuInput.Name = "btnmnuBmHaifuritsuInput"
        Me.btnmnuBmHaifuritsuInput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuBmHaifuritsuInput.TabIndex = 5
        Me.btnmnuBmHaifuritsuInput.Text = "btnmnuBmHaifuritsuInput"
        Me.btnmnuBmHaifuritsuInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuBmNinzuMensekiInput
        '
        Appearance13.TextHAlignAsString = "Left"
        Me.btnmnuBmNinzuMensekiInput.Appearance = Appearance13
        Me.btnmnuBmNinzuMensekiInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuBmNinzuMensekiInput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuBmNinzuMensekiInput.ExecuteEnterClick = False
        Me.btnmnuBmNinzuMensekiInput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuBmNinzuMensekiInput.Location = New System.Drawing.Point(8, 122)
        Me.btnmnuBmNinzuMensekiInput.MenuID = "mnuBmNinzuMensekiInput"
        Me.btnmnuBmNinzuMensekiInput.MenuNumber = "34"
        Me.btnmnuBmNinzuMensekiInput.Name = "btnmnuBmNinzuMensekiInput"
        Me.btnmnuBmNinzuMensekiInput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuBmNinzuMensekiInput.TabIndex = 4
        Me.btnmnuBmNinzuMensekiInput.Text = "btnmnuBmNinzuMensekiInput"
        Me.btnmnuBmNinzuMensekiInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuBmNinniShukeisakiInput
        '
        Appearance14.TextHAlignAsString = "Left"
        Me.btnmnuBmNinniShukeisakiInput.Appearance = Appearance14
        Me.btnmnuBmNinniShukeisakiInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuBmNinniShukeisakiInput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuBmNinniShukeisakiInput.ExecuteEnterClick = False
        Me.btnmnuBmNinniShukeisakiInput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuBmNinniShukeisakiInput.Location = New System.Drawing.Point(8, 96)
        Me.btnmnuBmNinniShukeisakiInput.MenuID = "mnuBmNinniShukeisakiInput"
        Me.btnmnuBmNinniShukeisakiInput.MenuNumber = "33"
        Me.btnmnuBmNinniShukeisakiInput.Name = "btnmnuBmNinniShukeisakiInput"
        Me.btnmnuBmNinniShukeisakiInput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuBmNinniShukeisakiInput.TabIndex = 3
        Me.btnmnuBmNinniShukeisakiInput.Text = "btnmnuBmNinniShukeisakiInput"
        Me.btnmnuBmNinniShukeisakiInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuBmHaifusakiInput
        '
        Appearance15.TextHAlignAsString = "Left"
        Me.btnmnuBmHaifusakiInput.Appearance = Appearance15
        Me.btnmnuBmHaifusakiInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuBmHaifusakiInput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuBmHaifusakiInput.ExecuteEnterClick = False
        Me.btnmnuBmHaifusakiInput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuBmHaifusakiInput.Location = New System.Drawing.Point(8, 70)
        Me.btnmnuBmHaifusakiInput.MenuID = "mnuBmHaifusakiInput"
        Me.btnmnuBmHaifusakiInput.MenuNumber = "32"
        Me.btnmnuBmHaifusakiInput.Name = "btnmnuBmHaifusakiInput"
        Me.btnmnuBmHaifusakiInput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuBmHaifusakiInput.TabIndex = 2
        Me.btnmnuBmHaifusakiInput.Text = "btnmnuBmHaifusakiInput"
        Me.btnmnuBmHaifusakiInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuBmInput
        '
        Appearance16.TextHAlignAsString = "Left"
        Me.btnmnuBmInput.Appearance = Appearance16
        Me.btnmnuBmInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuBmInput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuBmInput.ExecuteEnterClick = False
        Me.btnmnuBmInput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuBmInput.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuBmInput.MenuID = "mnuBmInput"
        Me.btnmnuBmInput.MenuNumber = "31"
        Me.btnmnuBmInput.Name = "btnmnuBmInput"
        Me.btnmnuBmInput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuBmInput.TabIndex = 1
        Me.btnmnuBmInput.Text = "btnmnuBmInput"
        Me.btnmnuBmInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblBumonInfo
        '
        Appearance17.ImageBackground = CType(resources.GetObject("Appearance17.ImageBackground"), System.Drawing.Image)
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblBumonInfo.Appearance = Appearance17
        Me.lblBumonInfo.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBumonInfo.Location = New System.Drawing.Point(0, 2)
        Me.lblBumonInfo.Name = "lblBumonInfo"
        Me.lblBumonInfo.Size = New System.Drawing.Size(280, 38)
        Me.lblBumonInfo.TabIndex = 0
        Me.lblBumonInfo.Text = "部門別情報"
        '
        'gpbBumonMotoChoOutput
        '
        Appearance19.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbBumonMotoChoOutput.ContentAreaAppearance = Appearance19
        Me.gpbBumonMotoChoOutput.Controls.Add(Me.btnmnuBmMotochoOutput)
        Me.gpbBumonMotoChoOutput.Controls.Add(Me.lblBumonMotoChoOutput)
        Appearance22.ForeColor = System.Drawing.Color.Blue
        Me.gpbBumonMotoChoOutput.HeaderAppearance = Appearance22
        Me.gpbBumonMotoChoOutput.Location = New System.Drawing.Point(8, 312)
        Me.gpbBumonMotoChoOutput.Name = "gpbBumonMotoChoOutput"
        Me.gpbBumonMotoChoOutput.Size = New System.Drawing.Size(280, 78)
        Me.gpbBumonMotoChoOutput.TabIndex = 2
        '
        'btnmnuBmMotochoOutput
        '
        Appearance20.TextHAlignAsString = "Left"
        Me.btnmnuBmMotochoOutput.Appearance = Appearance20
        Me.btnmnuBmMotochoOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuBmMotochoOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuBmMotochoOutput.ExecuteEnterClick = False
        Me.btnmnuBmMotochoOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuBmMotochoOutput.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuBmMotochoOutput.MenuID = "mnuBmMotochoOutput"
        Me.btnmnuBmMotochoOutput.MenuNumber = "41"
        Me.btnmnuBmMotochoOutput.Name = "btnmnuBmMotochoOutput"
        Me.btnmnuBmMotochoOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuBmMotochoOutput.TabIndex = 1
        Me.btnmnuBmMotochoOutput.Text = "btnmnuBmMotochoOutput"
        Me.btnmnuBmMotochoOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblBumonMotoChoOutput
        '
        Appearance21.ImageBackground = CType(resources.GetObject("Appearance21.ImageBackground"), System.Drawing.Image)
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblBumonMotoChoOutput.Appearance = Appearance21
        Me.lblBumonMotoChoOutput.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBumonMotoChoOutput.Location = New System.Drawing.Point(0, 2)
        Me.lblBumonMotoChoOutput.Name = "lblBumonMotoChoOutput"
        Me.lblBumonMotoChoOutput.Size = New System.Drawing.Size(280, 38)
        Me.lblBumonMotoChoOutput.TabIndex = 0
        Me.lblBumonMotoChoOutput.Text = "部門別元帳出力"
        '
        'gpbBumonKanriHikaku
        '
        Appearance23.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbBumonKanriHikaku.ContentAreaAppearance = Appearance23
        Me.gpbBumonKanriHikaku.Controls.Add(Me.lblBumonKanriHikaku)
        Me.gpbBumonKanriHikaku.Controls.Add(Me.btnmnuBmSankiHikakuSonnekiOutput)
        Me.gpbBumonKanriHikaku.Controls.Add(Me.btnmnuBmNikiHikakuSonnekiOutput)
        Appearance27.ForeColor = System.Drawing.Color.Blue
        Me.gpbBumonKanriHikaku.HeaderAppearance = Appearance27
        Me.gpbBumonKanriHikaku.Location = New System.Drawing.Point(304, 312)
        Me.gpbBumonKanriHikaku.Name = "gpbBumonKanriHikaku"
        Me.gpbBumonKanriHikaku.Size = New System.Drawing.Size(280, 110)
        Me.gpbBumonKanriHikaku.TabIndex = 4
        '
        'btnmnuBmNikiHikakuSonnekiOutput
        '
        Appearance26.TextHAlignAsString = "Left"
        Me.btnmnuBmNikiHikakuSonnekiOutput.Appearance = Appearance26
        Me.btnmnuBmNikiHikakuSonnekiOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuBmNikiHikakuSonnekiOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuBmNikiHikakuSonnekiOutput.ExecuteEnterClick = False
        Me.btnmnuBmNikiHikakuSonnekiOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuBmNikiHikakuSonnekiOutput.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuBmNikiHikakuSonnekiOutput.MenuID = "mnuBmNikiHikakuSonnekiOutput"
        Me.btnmnuBmNikiHikakuSonnekiOutput.MenuNumber = "61"
        Me.btnmnuBmNikiHikakuSonnekiOutput.Name = "btnmnuBmNikiHikakuSonnekiOutput"
        Me.btnmnuBmNikiHikakuSonnekiOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuBmNikiHikakuSonnekiOutput.TabIndex = 1
        Me.btnmnuBmNikiHikakuSonnekiOutput.Text = "btnmnuBmNikiHikakuSonnekiOutput"
        Me.btnmnuBmNikiHikakuSonnekiOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuBmSankiHikakuSonnekiOutput
        '
        Appearance25.TextHAlignAsString = "Left"
        Me.btnmnuBmSankiHikakuSonnekiOutput.Appearance = Appearance25
        Me.btnmnuBmSankiHikakuSonnekiOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuBmSankiHikakuSonnekiOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuBmSankiHikakuSonnekiOutput.ExecuteEnterClick = False
        Me.btnmnuBmSankiHikakuSonnekiOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuBmSankiHikakuSonnekiOutput.Location = New System.Drawing.Point(8, 70)
        Me.btnmnuBmSankiHikakuSonnekiOutput.MenuID = "mnuBmSankiHikakuSonnekiOutput"
        Me.btnmnuBmSankiHikakuSonnekiOutput.MenuNumber = "62"
        Me.btnmnuBmSankiHikakuSonnekiOutput.Name = "btnmnuBmSankiHikakuSonnekiOutput"
        Me.btnmnuBmSankiHikakuSonnekiOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuBmSankiHikakuSonnekiOutput.TabIndex = 2
        Me.btnmnuBmSankiHikakuSonnekiOutput.Text = "btnmnuBmSankiHikakuSonnekiOutput"
        Me.btnmnuBmSankiHikakuSonnekiOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblBumonKanriHikaku
        '
        Appearance24.ImageBackground = CType(resources.GetObject("Appearance24.ImageBackground"), System.Drawing.Image)
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblBumonKanriHikaku.Appearance = Appearance24
        Me.lblBumonKanriHikaku.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBumonKanriHikaku.Location = New System.Drawing.Point(0, 2)
        Me.lblBumonKanriHikaku.Name = "lblBumonKanriHikaku"
        Me.lblBumonKanriHikaku.Size = New System.Drawing.Size(280, 38)
        Me.lblBumonKanriHikaku.TabIndex = 5
        Me.lblBumonKanriHikaku.Text = "部門別比較資料出力"
        '
        'ZaiFwMenuPageBumonKanri
        '
        Me.Controls.Add(Me.gpbBumonKanriOutput)
        Me.Controls.Add(Me.gpbBumonInfo)
        Me.Controls.Add(Me.gpbBumonMotoChoOutput)
        Me.Controls.Add(Me.gpbBumonKanriHikaku)
        Me.Name = "ZaiFwMenuPageBumonKanri"
        Me.Controls.SetChildIndex(Me.gpbBumonKanriHikaku, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbBumonMotoChoOutput, 0)
        Me.Controls.SetChildIndex(Me.gpbBumonInfo, 0)
        Me.Controls.SetChildIndex(Me.gpbBumonKanriOutput, 0)
        CType(Me.gpbBumonKanriOutput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbBumonKanriOutput.ResumeLayout(False)
        CType(Me.gpbBumonInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbBumonInfo.ResumeLayout(False)
        CType(Me.gpbBumonMotoChoOutput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbBumonMotoChoOutput.ResumeLayout(False)
        CType(Me.gpbBumonKanriHikaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbBumonKanriHikaku.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gpbBumonKanriOutput As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblBumonKanriOutput As Framework.UI.JalnorexLabel
    Friend WithEvents gpbBumonInfo As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblBumonInfo As Framework.UI.JalnorexLabel
    Protected Friend WithEvents gpbBumonMotoChoOutput As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblBumonMotoChoOutput As Framework.UI.JalnorexLabel
    Friend WithEvents btnmnuBmGyosekiHyokaOutput As ZaiFwMenuButton
    Friend WithEvents btnmnuBmHaifugakuOutput As ZaiFwMenuButton
    Friend WithEvents btnmnuBmRengetsuOutput As ZaiFwMenuButton
    Friend WithEvents btnmnuBmYosanKanriOutput As ZaiFwMenuButton
    Friend WithEvents btnmnuBmSonnekiOutput As ZaiFwMenuButton
    Friend WithEvents btnmnuBmZandakaInput As ZaiFwMenuButton
    Friend WithEvents btnmnuBmYosanInput As ZaiFwMenuButton
    Friend WithEvents btnmnuBmHaifuritsuInput As ZaiFwMenuButton
    Friend WithEvents btnmnuBmNinzuMensekiInput As ZaiFwMenuButton
    Friend WithEvents btnmnuBmNinniShukeisakiInput As ZaiFwMenuButton
    Friend WithEvents btnmnuBmHaifusakiInput As ZaiFwMenuButton
    Friend WithEvents btnmnuBmInput As ZaiFwMenuButton
    Protected Friend WithEvents gpbBumonKanriHikaku As Framework.UI.JalnorexGroupBox
    Friend WithEvents btnmnuBmSankiHikakuSonnekiOutput As ZaiFwMenuButton
    Friend WithEvents btnmnuBmNikiHikakuSonnekiOutput As ZaiFwMenuButton
    Friend WithEvents lblBumonKanriHikaku As Framework.UI.JalnorexLabel
    Friend WithEvents btnmnuBmMotochoOutput As ZaiFwMenuButton
End Class
