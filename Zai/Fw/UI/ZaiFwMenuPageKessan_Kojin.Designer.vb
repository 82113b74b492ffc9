Partial Class ZaiFwMenuPageKessan_Kojin
    Inherits ZaiFwMenuPageBase

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiFwMenuPageKessan_Kojin))
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.gpbKessanKeisan = New Framework.UI.JalnorexGroupBox()
        Me.lblKessanKeisan = New Framework.UI.JalnorexLabel()
        Me.btnmnuKsKojKessanCalc = New ZaiFwMenuButton(Me.components)
        Me.gpbKessanOutput = New Framework.UI.JalnorexGroupBox()
        Me.lblKessanOutput = New Framework.UI.JalnorexLabel()
        Me.btnmnuKsKojGenkaUchiwakeOutput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuKsKojTeishutsuShiryoOutput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuKsKojYoshikiSettei = New ZaiFwMenuButton(Me.components)
        Me.gpbKessan = New Framework.UI.JalnorexGroupBox()
        Me.lblKessan = New Framework.UI.JalnorexLabel()
        Me.btnmnuKsHikakuKessanshoInput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuKsKessanshoInput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuKsSankiHikakuSonnekiOutput = New ZaiFwMenuButton(Me.components)
        Me.gpdEtc = New Framework.UI.JalnorexGroupBox()
        Me.lblEtc = New Framework.UI.JalnorexLabel()
        Me.btnmnuKsGokiTaihiSonnekiOutput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuKsGokiTaihiTaishakuOutput = New ZaiFwMenuButton(Me.components)
        Me.gpbKessanInput = New Framework.UI.JalnorexGroupBox()
        Me.lblKessanInput = New Framework.UI.JalnorexLabel()
        Me.btnmnuKsKojShinkokushoInput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuKsKojBasicInfo = New ZaiFwMenuButton(Me.components)
        Me.gpbKeieiKeikakuShien = New Framework.UI.JalnorexGroupBox()
        Me.btnmnuKsKinyuKakudukeOutput = New ZaiFwMenuButton(Me.components)
        Me.lblKeieiKeikakuShien = New Framework.UI.JalnorexLabel()
        Me.btnmnuKsKeieiJotaiBunsekiOutput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuKsTaishakuSonekiSuiihyoOutput = New ZaiFwMenuButton(Me.components)
        CType(Me.gpbKessanKeisan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKessanKeisan.SuspendLayout()
        CType(Me.gpbKessanOutput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKessanOutput.SuspendLayout()
        CType(Me.gpbKessan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKessan.SuspendLayout()
        CType(Me.gpdEtc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpdEtc.SuspendLayout()
        CType(Me.gpbKessanInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKessanInput.SuspendLayout()
        CType(Me.gpbKeieiKeikakuShien, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKeieiKeikakuShien.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "決算関連処理"
        '
        'gpbKessanKeisan
        '
        Appearance1.BackColor = System.Drawing.Color.FromArgb(242, 250, 227)
        Me.gpbKessanKeisan.ContentAreaAppearance = Appearance1
        Me.gpbKessanKeisan.Controls.Add(Me.lblKessanKeisan)
        Me.gpbKessanKeisan.Controls.Add(Me.btnmnuKsKojKessanCalc)
        Appearance4.ForeColor = System.Drawing.Color.Blue
        Me.gpbKessanKeisan.HeaderAppearance = Appearance4
        Me.gpbKessanKeisan.Location = New System.Drawing.Point(8, 52)
        Me.gpbKessanKeisan.Name = "gpbKessanKeisan"
        Me.gpbKessanKeisan.Size = New System.Drawing.Size(280, 78)
        Me.gpbKessanKeisan.TabIndex = 1
        '
        'lblKessanKeisan
        '
        Appearance2.ImageBackground = CType(resources.GetObject("Appearance2.ImageBackground"), System.Drawing.Image)
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKessanKeisan.Appearance = Appearance2
        Me.lblKessanKeisan.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessanKeisan.Location = New System.Drawing.Point(0, 2)
        Me.lblKessanKeisan.Name = "lblKessanKeisan"
        Me.lblKessanKeisan.Size = New System.Drawing.Size(280, 38)
        Me.lblKessanKeisan.TabIndex = 0
        Me.lblKessanKeisan.Text = "個人決算計算処理"
        '
        'btnmnuKsKojKessanCalc
        '
        Appearance3.TextHAlignAsString = "Left"
        Me.btnmnuKsKojKessanCalc.Appearance = Appearance3
        Me.btnmnuKsKojKessanCalc.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKsKojKessanCalc.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuKsKojKessanCalc.ExecuteEnterClick = False
        Me.btnmnuKsKojKessanCalc.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKsKojKessanCalc.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuKsKojKessanCalc.MenuID = "mnuKsKojKessanCalc"
        Me.btnmnuKsKojKessanCalc.MenuNumber = "31"
        Me.btnmnuKsKojKessanCalc.Name = "btnmnuKsKojKessanCalc"
        Me.btnmnuKsKojKessanCalc.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKsKojKessanCalc.TabIndex = 1
        Me.btnmnuKsKojKessanCalc.Text = "btnKsKojinKessanCalc"
        Me.btnmnuKsKojKessanCalc.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'gpbKessanOutput
        '
        Appearance5.BackColor = System.Drawing.Color.FromArgb(242, 250, 227)
        Me.gpbKessanOutput.ContentAreaAppearance = Appearance5
        Me.gpbKessanOutput.Controls.Add(Me.lblKessanOutput)
        Me.gpbKessanOutput.Controls.Add(Me.btnmnuKsKojGenkaUchiwakeOutput)
        Me.gpbKessanOutput.Controls.Add(Me.btnmnuKsKojTeishutsuShiryoOutput)
        Me.gpbKessanOutput.Controls.Add(Me.btnmnuKsKojYoshikiSettei)
        Appearance10.ForeColor = System.Drawing.Color.Blue
        Me.gpbKessanOutput.HeaderAppearance = Appearance10
        Me.gpbKessanOutput.Location = New System.Drawing.Point(8, 309)
        Me.gpbKessanOutput.Name = "gpbKessanOutput"
        Me.gpbKessanOutput.Size = New System.Drawing.Size(280, 132)
        Me.gpbKessanOutput.TabIndex = 3
        '
        'lblKessanOutput
        '
        Appearance6.ImageBackground = CType(resources.GetObject("Appearance6.ImageBackground"), System.Drawing.Image)
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblKessanOutput.Appearance = Appearance6
        Me.lblKessanOutput.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessanOutput.Location = New System.Drawing.Point(0, 2)
        Me.lblKessanOutput.Name = "lblKessanOutput"
        Me.lblKessanOutput.Size = New System.Drawing.Size(280, 38)
        Me.lblKessanOutput.TabIndex = 0
        Me.lblKessanOutput.Text = "個人決算出力関連"
        '
        'btnmnuKsKojGenkaUchiwakeOutput
        '
        Appearance7.TextHAlignAsString = "Left"
        Me.btnmnuKsKojGenkaUchiwakeOutput.Appearance = Appearance7
        Me.btnmnuKsKojGenkaUchiwakeOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKsKojGenkaUchiwakeOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuKsKojGenkaUchiwakeOutput.ExecuteEnterClick = False
        Me.btnmnuKsKojGenkaUchiwakeOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKsKojGenkaUchiwakeOutput.Location = New System.Drawing.Point(8, 96)
        Me.btnmnuKsKojGenkaUchiwakeOutput.MenuID = "mnuKsKojGenkaUchiwakeOutput"
        Me.btnmnuKsKojGenkaUchiwakeOutput.MenuNumber = "43"
        Me.btnmnuKsKojGenkaUchiwakeOutput.Name = "btnmnuKsKojGenkaUchiwakeOutput"
        Me.btnmnuKsKojGenkaUchiwakeOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKsKojGenkaUchiwakeOutput.TabIndex = 3
        Me.btnmnuKsKojGenkaUchiwakeOutput.Text = "btnmnuKsKojGenkaUchiwakeOutput"
        Me.btnmnuKsKojGenkaUchiwakeOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuKsKojTeishutsuShiryoOutput
        '
        Appearance8.TextHAlignAsString = "Left"
        Me.btnmnuKsKojTeishutsuShiryoOutput.Appearance = Appearance8
        Me.btnmnuKsKojTeishutsuShiryoOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKsKojTeishutsuShiryoOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuKsKojTeishutsuShiryoOutput.ExecuteEnterClick = False
        Me.btnmnuKsKojTeishutsuShiryoOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKsKojTeishutsuShiryoOutput.Location = New System.Drawing.Point(8, 70)
        Me.btnmnuKsKojTeishutsuShiryoOutput.MenuID = "mnuKsKojTeishutsuShiryoOutput"
        Me.btnmnuKsKojTeishutsuShiryoOutput.MenuNumber = "42"
        Me.btnmnuKsKojTeishutsuShiryoOutput.Name = "btnmnuKsKojTeishutsuShiryoOutput"
        Me.btnmnuKsKojTeishutsuShiryoOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKsKojTeishutsuShiryoOutput.TabIndex = 2
        Me.btnmnuKsKojTeishutsuShiryoOutput.Text = "btnmnuKsKojTeishutsuShiryoOutput"
        Me.btnmnuKsKojTeishutsuShiryoOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuKsKojYoshikiSettei
        '
        Appearance9.TextHAlignAsString = "Left"
        Me.btnmnuKsKojYoshikiSettei.Appearance = Appearance9
        Me.btnmnuKsKojYoshikiSettei.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKsKojYoshikiSettei.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuKsKojYoshikiSettei.ExecuteEnterClick = False
        Me.btnmnuKsKojYoshikiSettei.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKsKojYoshikiSettei.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuKsKojYoshikiSettei.MenuID = "mnuKsKojYoshikiSettei"
        Me.btnmnuKsKojYoshikiSettei.MenuNumber = "41"
        Me.btnmnuKsKojYoshikiSettei.Name = "btnmnuKsKojYoshikiSettei"
        Me.btnmnuKsKojYoshikiSettei.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKsKojYoshikiSettei.TabIndex = 1
        Me.btnmnuKsKojYoshikiSettei.Text = "btnmnuKsKojYoshikiSettei"
        Me.btnmnuKsKojYoshikiSettei.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'gpbKessan
        '
        Appearance11.BackColor = System.Drawing.Color.FromArgb(242, 250, 227)
        Me.gpbKessan.ContentAreaAppearance = Appearance11
        Me.gpbKessan.Controls.Add(Me.lblKessan)
        Me.gpbKessan.Controls.Add(Me.btnmnuKsHikakuKessanshoInput)
        Me.gpbKessan.Controls.Add(Me.btnmnuKsKessanshoInput)
        Appearance15.ForeColor = System.Drawing.Color.Blue
        Me.gpbKessan.HeaderAppearance = Appearance15
        Me.gpbKessan.Location = New System.Drawing.Point(304, 52)
        Me.gpbKessan.Name = "gpbKessan"
        Me.gpbKessan.Size = New System.Drawing.Size(280, 106)
        Me.gpbKessan.TabIndex = 4
        '
        'lblKessan
        '
        Appearance12.ImageBackground = CType(resources.GetObject("Appearance12.ImageBackground"), System.Drawing.Image)
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblKessan.Appearance = Appearance12
        Me.lblKessan.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessan.Location = New System.Drawing.Point(0, 2)
        Me.lblKessan.Name = "lblKessan"
        Me.lblKessan.Size = New System.Drawing.Size(280, 38)
        Me.lblKessan.TabIndex = 0
        Me.lblKessan.Text = "決算関連"
        '
        'btnmnuKsHikakuKessanshoInput
        '
        Appearance13.TextHAlignAsString = "Left"
        Me.btnmnuKsHikakuKessanshoInput.Appearance = Appearance13
        Me.btnmnuKsHikakuKessanshoInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKsHikakuKessanshoInput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuKsHikakuKessanshoInput.ExecuteEnterClick = False
        Me.btnmnuKsHikakuKessanshoInput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKsHikakuKessanshoInput.Location = New System.Drawing.Point(8, 70)
        Me.btnmnuKsHikakuKessanshoInput.MenuID = "mnuKsHikakuKessanshoInput"
        Me.btnmnuKsHikakuKessanshoInput.MenuNumber = "52"
        Me.btnmnuKsHikakuKessanshoInput.Name = "btnmnuKsHikakuKessanshoInput"
        Me.btnmnuKsHikakuKessanshoInput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKsHikakuKessanshoInput.TabIndex = 2
        Me.btnmnuKsHikakuKessanshoInput.Text = "btnmnuKsHikakuKessanshoInput"
        Me.btnmnuKsHikakuKessanshoInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuKsKessanshoInput
        '
        Appearance14.TextHAlignAsString = "Left"
        Me.btnmnuKsKessanshoInput.Appearance = Appearance14
        Me.btnmnuKsKessanshoInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKsKessanshoInput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuKsKessanshoInput.ExecuteEnterClick = False
        Me.btnmnuKsKessanshoInput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKsKessanshoInput.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuKsKessanshoInput.MenuID = "mnuKsKessanshoInput"
        Me.btnmnuKsKessanshoInput.MenuNumber = "51"
        Me.btnmnuKsKessanshoInput.Name = "btnmnuKsKessanshoInput"
        Me.btnmnuKsKessanshoInput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKsKessanshoInput.TabIndex = 1
        Me.btnmnuKsKessanshoInput.Text = "btnmnuKsKessanshoInput"
        Me.btnmnuKsKessanshoInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuKsSankiHikakuSonnekiOutput
        '
        Appearance16.TextHAlignAsString = "Left"
        Me.btnmnuKsSankiHikakuSonnekiOutput.Appearance = Appearance16
        Me.btnmnuKsSankiHikakuSonnekiOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKsSankiHikakuSonnekiOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuKsSankiHikakuSonnekiOutput.ExecuteEnterClick = False
        Me.btnmnuKsSankiHikakuSonnekiOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKsSankiHikakuSonnekiOutput.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuKsSankiHikakuSonnekiOutput.MenuID = "mnuKsSankiHikakuSonnekiOutput"
        Me.btnmnuKsSankiHikakuSonnekiOutput.MenuNumber = "61"
        Me.btnmnuKsSankiHikakuSonnekiOutput.Name = "btnmnuKsSankiHikakuSonnekiOutput"
        Me.btnmnuKsSankiHikakuSonnekiOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKsSankiHikakuSonnekiOutput.TabIndex = 1
        Me.btnmnuKsSankiHikakuSonnekiOutput.Text = "btnmnuKsSankiHikakuSonnekiOutput"
        Me.btnmnuKsSankiHikakuSonnekiOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'gpdEtc
        '
        Appearance17.BackColor = System.Drawing.Color.FromArgb(242, 250, 227)
        Me.gpdEtc.ContentAreaAppearance = Appearance17
        Me.gpdEtc.Controls.Add(Me.lblEtc)
        Me.gpdEtc.Controls.Add(Me.btnmnuKsGokiTaihiSonnekiOutput)
        Me.gpdEtc.Controls.Add(Me.btnmnuKsGokiTaihiTaishakuOutput)
        Me.gpdEtc.Controls.Add(Me.btnmnuKsSankiHikakuSonnekiOutput)
        Appearance21.ForeColor = System.Drawing.Color.Blue
        Me.gpdEtc.HeaderAppearance = Appearance21
        Me.gpdEtc.Location = New System.Drawing.Point(304, 167)
        Me.gpdEtc.Name = "gpdEtc"
        Me.gpdEtc.Size = New System.Drawing.Size(280, 132)
        Me.gpdEtc.TabIndex = 5
        '
        'lblEtc
        '
        Appearance18.ImageBackground = CType(resources.GetObject("Appearance18.ImageBackground"), System.Drawing.Image)
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblEtc.Appearance = Appearance18
        Me.lblEtc.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEtc.Location = New System.Drawing.Point(0, 2)
        Me.lblEtc.Name = "lblEtc"
        Me.lblEtc.Size = New System.Drawing.Size(280, 38)
        Me.lblEtc.TabIndex = 0
        Me.lblEtc.Text = "その他比較資料"
        '
        'btnmnuKsGokiTaihiSonnekiOutput
        '
        Appearance19.TextHAlignAsString = "Left"
        Me.btnmnuKsGokiTaihiSonnekiOutput.Appearance = Appearance19
        Me.btnmnuKsGokiTaihiSonnekiOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKsGokiTaihiSonnekiOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuKsGokiTaihiSonnekiOutput.ExecuteEnterClick = False
        Me.btnmnuKsGokiTaihiSonnekiOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKsGokiTaihiSonnekiOutput.Location = New System.Drawing.Point(8, 96)
        Me.btnmnuKsGokiTaihiSonnekiOutput.MenuID = "mnuKsGokiTaihiSonnekiOutput"
        Me.btnmnuKsGokiTaihiSonnekiOutput.MenuNumber = "63"
        Me.btnmnuKsGokiTaihiSonnekiOutput.Name = "btnmnuKsGokiTaihiSonnekiOutput"
        Me.btnmnuKsGokiTaihiSonnekiOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKsGokiTaihiSonnekiOutput.TabIndex = 3
        Me.btnmnuKsGokiTaihiSonnekiOutput.Text = "btnmnuKsGokiTaihiSonnekiOutput"
        Me.btnmnuKsGokiTaihiSonnekiOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuKsGokiTaihiTaishakuOutput
        '
        Appearance20.TextHAlignAsString = "Left"
        Me.btnmnuKsGokiTaihiTaishakuOutput.Appearance = Appearance20
        Me.btnmnuKsGokiTaihiTaishakuOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKsGokiTaihiTaishakuOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuKsGokiTaihiTaishakuOutput.ExecuteEnterClick = False
        Me.btnmnuKsGokiTaihiTaishakuOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKsGokiTaihiTaishakuOutput.Location = New System.Drawing.Point(8, 70)
        Me.btnmnuKsGokiTaihiTaishakuOutput.MenuID = "mnuKsGokiTaihiTaishakuOutput"
        Me.btnmnuKsGokiTaihiTaishakuOutput.MenuNumber = "62"
        Me.btnmnuKsGokiTaihiTaishakuOutput.Name = "btnmnuKsGokiTaihiTaishakuOutput"
        Me.btnmnuKsGokiTaihiTaishakuOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKsGokiTaihiTaishakuOutput.TabIndex = 2
        Me.btnmnuKsGokiTaihiTaishakuOutput.Text = "btnmnuKsGokiTaihiTaishakuOutput"
        Me.btnmnuKsGokiTaihiTaishakuOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'gpbKessanInput
        '
        Me.gpbKessanInput.AlphaBlendMode = CType(0, Infragistics.Win.AlphaBlendMode)
        Appearance22.BackColor = System.Drawing.Color.FromArgb(242, 250, 227)
        Me.gpbKessanInput.ContentAreaAppearance = Appearance22
        Me.gpbKessanInput.Controls.Add(Me.lblKessanInput)
        Me.gpbKessanInput.Controls.Add(Me.btnmnuKsKojShinkokushoInput)
        Me.gpbKessanInput.Controls.Add(Me.btnmnuKsKojBasicInfo)
        Appearance26.ForeColor = System.Drawing.Color.Blue
        Me.gpbKessanInput.HeaderAppearance = Appearance26
        Me.gpbKessanInput.Location = New System.Drawing.Point(8, 167)
        Me.gpbKessanInput.Name = "gpbKessanInput"
        Me.gpbKessanInput.Size = New System.Drawing.Size(280, 106)
        Me.gpbKessanInput.TabIndex = 2
        '
        'lblKessanInput
        '
        Appearance23.ImageBackground = CType(resources.GetObject("Appearance23.ImageBackground"), System.Drawing.Image)
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblKessanInput.Appearance = Appearance23
        Me.lblKessanInput.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessanInput.Location = New System.Drawing.Point(0, 2)
        Me.lblKessanInput.Name = "lblKessanInput"
        Me.lblKessanInput.Size = New System.Drawing.Size(280, 38)
        Me.lblKessanInput.TabIndex = 0
        Me.lblKessanInput.Text = "個人決算入力関連"
        '
        'btnmnuKsKojShinkokushoInput
        '
        Appearance24.TextHAlignAsString = "Left"
        Me.btnmnuKsKojShinkokushoInput.Appearance = Appearance24
        Me.btnmnuKsKojShinkokushoInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKsKojShinkokushoInput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuKsKojShinkokushoInput.ExecuteEnterClick = False
        Me.btnmnuKsKojShinkokushoInput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKsKojShinkokushoInput.Location = New System.Drawing.Point(8, 70)
        Me.btnmnuKsKojShinkokushoInput.MenuID = "mnuKsKojShinkokushoInput"
        Me.btnmnuKsKojShinkokushoInput.MenuNumber = "33"
        Me.btnmnuKsKojShinkokushoInput.Name = "btnmnuKsKojShinkokushoInput"
        Me.btnmnuKsKojShinkokushoInput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKsKojShinkokushoInput.TabIndex = 2
        Me.btnmnuKsKojShinkokushoInput.Text = "btnmnuKsKojShinkokushoInput"
        Me.btnmnuKsKojShinkokushoInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuKsKojBasicInfo
        '
        Appearance25.TextHAlignAsString = "Left"
        Me.btnmnuKsKojBasicInfo.Appearance = Appearance25
        Me.btnmnuKsKojBasicInfo.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKsKojBasicInfo.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuKsKojBasicInfo.ExecuteEnterClick = False
        Me.btnmnuKsKojBasicInfo.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKsKojBasicInfo.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuKsKojBasicInfo.MenuID = "mnuKsKojBasicInfo"
        Me.btnmnuKsKojBasicInfo.MenuNumber = "32"
        Me.btnmnuKsKojBasicInfo.Name = "btnmnuKsKojBasicInfo"
        Me.btnmnuKsKojBasicInfo.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKsKojBasicInfo.TabIndex = 1
        Me.btnmnuKsKojBasicInfo.Text = "btnmnuKsKojBasicInfo"
        Me.btnmnuKsKojBasicInfo.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'gpbKeieiKeikakuShien
        '
        Appearance27.BackColor = System.Drawing.Color.FromArgb(242, 250, 227)
        Me.gpbKeieiKeikakuShien.ContentAreaAppearance = Appearance27
        Me.gpbKeieiKeikakuShien.Controls.Add(Me.btnmnuKsTaishakuSonekiSuiihyoOutput)
        Me.gpbKeieiKeikakuShien.Controls.Add(Me.btnmnuKsKinyuKakudukeOutput)
        Me.gpbKeieiKeikakuShien.Controls.Add(Me.lblKeieiKeikakuShien)
        Me.gpbKeieiKeikakuShien.Controls.Add(Me.btnmnuKsKeieiJotaiBunsekiOutput)
        Appearance32.ForeColor = System.Drawing.Color.Blue
        Me.gpbKeieiKeikakuShien.HeaderAppearance = Appearance32
        Me.gpbKeieiKeikakuShien.Location = New System.Drawing.Point(304, 308)
        Me.gpbKeieiKeikakuShien.Name = "gpbKeieiKeikakuShien"
        Me.gpbKeieiKeikakuShien.Size = New System.Drawing.Size(280, 132)
        Me.gpbKeieiKeikakuShien.TabIndex = 6
        '
        'btnmnuKsKinyuKakudukeOutput
        '
        Appearance29.TextHAlignAsString = "Left"
        Me.btnmnuKsKinyuKakudukeOutput.Appearance = Appearance29
        Me.btnmnuKsKinyuKakudukeOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKsKinyuKakudukeOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuKsKinyuKakudukeOutput.ExecuteEnterClick = False
        Me.btnmnuKsKinyuKakudukeOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKsKinyuKakudukeOutput.Location = New System.Drawing.Point(8, 70)
        Me.btnmnuKsKinyuKakudukeOutput.MenuID = "mnuKsKinyuKakudukeOutput"
        Me.btnmnuKsKinyuKakudukeOutput.MenuNumber = "72"
        Me.btnmnuKsKinyuKakudukeOutput.Name = "btnmnuKsKinyuKakudukeOutput"
        Me.btnmnuKsKinyuKakudukeOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKsKinyuKakudukeOutput.TabIndex = 2
        Me.btnmnuKsKinyuKakudukeOutput.Text = "btnmnuKsKinyuKakudukeOutput"
        Me.btnmnuKsKinyuKakudukeOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblKeieiKeikakuShien
        '
        Appearance30.ImageBackground = CType(resources.GetObject("Appearance30.ImageBackground"), System.Drawing.Image)
        Appearance30.TextHAlignAsString = "Center"
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblKeieiKeikakuShien.Appearance = Appearance30
        Me.lblKeieiKeikakuShien.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeieiKeikakuShien.Location = New System.Drawing.Point(0, 2)
        Me.lblKeieiKeikakuShien.Name = "lblKeieiKeikakuShien"
        Me.lblKeieiKeikakuShien.Size = New System.Drawing.Size(280, 38)
        Me.lblKeieiKeikakuShien.TabIndex = 0
        Me.lblKeieiKeikakuShien.Text = "経営計画支援"
        '
        'btnmnuKsKeieiJotaiBunsekiOutput
        '
        Appearance31.TextHAlignAsString = "Left"
        Me.btnmnuKsKeieiJotaiBunsekiOutput.Appearance = Appearance31
        Me.btnmnuKsKeieiJotaiBunsekiOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKsKeieiJotaiBunsekiOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuKsKeieiJotaiBunsekiOutput.ExecuteEnterClick = False
        Me.btnmnuKsKeieiJotaiBunsekiOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKsKeieiJotaiBunsekiOutput.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuKsKeieiJotaiBunsekiOutput.MenuID = "mnuKsKeieiJotaiBunsekiOutput"
        Me.btnmnuKsKeieiJotaiBunsekiOutput.MenuNumber = "71"
        Me.btnmnuKsKeieiJotaiBunsekiOutput.Name = "btnmnuKsKeieiJotaiBunsekiOutput"
        Me.btnmnuKsKeieiJotaiBunsekiOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKsKeieiJotaiBunsekiOutput.TabIndex = 1
        Me.btnmnuKsKeieiJotaiBunsekiOutput.Text = "btnmnuKsKeieiJotaiBunsekiOutput"
        Me.btnmnuKsKeieiJotaiBunsekiOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuKsTaishakuSonekiSuiihyoOutput
        '
        Appearance28.TextHAlignAsString = "Left"
        Me.btnmnuKsTaishakuSonekiSuiihyoOutput.Appearance = Appearance28
        Me.btnmnuKsTaishakuSonekiSuiihyoOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKsTaishakuSonekiSuiihyoOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuKsTaishakuSonekiSuiihyoOutput.ExecuteEnterClick = False
        Me.btnmnuKsTaishakuSonekiSuiihyoOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKsTaishakuSonekiSuiihyoOutput.Location = New System.Drawing.Point(8, 96)
        Me.btnmnuKsTaishakuSonekiSuiihyoOutput.MenuID = "mnuKsTaishakuSonekiSuiihyoOutput"
        Me.btnmnuKsTaishakuSonekiSuiihyoOutput.MenuNumber = "73"
        Me.btnmnuKsTaishakuSonekiSuiihyoOutput.Name = "btnmnuKsTaishakuSonekiSuiihyoOutput"
        Me.btnmnuKsTaishakuSonekiSuiihyoOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKsTaishakuSonekiSuiihyoOutput.TabIndex = 4
        Me.btnmnuKsTaishakuSonekiSuiihyoOutput.Text = "btnmnuKsTaishakuSonekiSuiihyoOutput"
        Me.btnmnuKsTaishakuSonekiSuiihyoOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'ZaiFwMenuPageKessan_Kojin
        '
        Me.Controls.Add(Me.gpbKeieiKeikakuShien)
        Me.Controls.Add(Me.gpbKessanInput)
        Me.Controls.Add(Me.gpdEtc)
        Me.Controls.Add(Me.gpbKessan)
        Me.Controls.Add(Me.gpbKessanOutput)
        Me.Controls.Add(Me.gpbKessanKeisan)
        Me.Name = "ZaiFwMenuPageKessan_Kojin"
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbKessanKeisan, 0)
        Me.Controls.SetChildIndex(Me.gpbKessanOutput, 0)
        Me.Controls.SetChildIndex(Me.gpbKessan, 0)
        Me.Controls.SetChildIndex(Me.gpdEtc, 0)
        Me.Controls.SetChildIndex(Me.gpbKessanInput, 0)
        Me.Controls.SetChildIndex(Me.gpbKeieiKeikakuShien, 0)
        CType(Me.gpbKessanKeisan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKessanKeisan.ResumeLayout(False)
        CType(Me.gpbKessanOutput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKessanOutput.ResumeLayout(False)
        CType(Me.gpbKessan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKessan.ResumeLayout(False)
        CType(Me.gpdEtc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpdEtc.ResumeLayout(False)
        CType(Me.gpbKessanInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKessanInput.ResumeLayout(False)
        CType(Me.gpbKeieiKeikakuShien, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKeieiKeikakuShien.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gpbEtc As Framework.UI.JalnorexGroupBox
    Friend WithEvents btnmnuKsKojKessanCalc As ZaiFwMenuButton
    Friend WithEvents btnmnuKsKojGenkaUchiwakeOutput As ZaiFwMenuButton
    Friend WithEvents btnmnuKsKojTeishutsuShiryoOutput As ZaiFwMenuButton
    Friend WithEvents btnmnuKsKojYoshikiSettei As ZaiFwMenuButton
    Friend WithEvents btnmnuKsSankiHikakuSonnekiOutput As ZaiFwMenuButton
    Friend WithEvents btnmnuKsHikakuKessanshoInput As ZaiFwMenuButton
    Friend WithEvents btnmnuKsKessanshoInput As ZaiFwMenuButton
    Friend WithEvents btnmnuKsGokiTaihiSonnekiOutput As ZaiFwMenuButton
    Friend WithEvents btnmnuKsGokiTaihiTaishakuOutput As ZaiFwMenuButton
    Friend WithEvents lblKessanInput As Framework.UI.JalnorexLabel
    Friend WithEvents lblKessanOutput As Framework.UI.JalnorexLabel
    Friend WithEvents lblKessanKeisan As Framework.UI.JalnorexLabel
    Friend WithEvents lblKessan As Framework.UI.JalnorexLabel
    Friend WithEvents lblEtc As Framework.UI.JalnorexLabel
    Friend WithEvents gpbKessanKeisan As Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbKessanOutput As Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbKessan As Framework.UI.JalnorexGroupBox
    Friend WithEvents gpdEtc As Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbKessanInput As Framework.UI.JalnorexGroupBox
    Friend WithEvents btnmnuKsKojShinkokushoInput As ZaiFwMenuButton
    Friend WithEvents gpbKeieiKeikakuShien As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKeieiKeikakuShien As Framework.UI.JalnorexLabel
    Friend WithEvents btnmnuKsKeieiJotaiBunsekiOutput As ZaiFwMenuButton
    Friend WithEvents btnmnuKsKinyuKakudukeOutput As ZaiFwMenuButton
    Friend WithEvents btnmnuKsTaishakuSonekiSuiihyoOutput As ZaiFwMenuButton
    Friend WithEvents btnmnuKsKojBasicInfo As ZaiFwMenuButton
End Class
