Partial Class ZaiFwMenuPageKessan_Hojin
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuPageBase

    'UserControl は、コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents gpbEtc As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblEtc As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents gpbKessan As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKessan As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents btnmnuKsGokiTaihiSonnekiOutput As ZaiFwMenuButton
    Friend WithEvents btnmnuKsGokiTaihiTaishakuOutput As ZaiFwMenuButton
    Friend WithEvents btnmnuKsSankiHikakuSonnekiOutput As ZaiFwMenuButton
    Friend WithEvents btnmnuKsHikakuKessanshoInput As ZaiFwMenuButton
    Friend WithEvents btnmnuKsKessanshoInput As ZaiFwMenuButton
    Friend WithEvents gpbKeieiKeikakuShien As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKeieiKeikakuShien As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents btnmnuKsKeieiJotaiBunsekiOutput As ZaiFwMenuButton
    Friend WithEvents gpbXBRLData As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents btnmnuKsXBRLOutput As ZaiFwMenuButton
    Friend WithEvents btnmnuKsXBRLPreview As ZaiFwMenuButton
    Friend WithEvents btnmnuKsXBRLInyoSettei As ZaiFwMenuButton
    Friend WithEvents lblXBRLData As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents btnmnuKsKinyuKakudukeOutput As ZaiFwMenuButton
    Friend WithEvents btnmnuKsTaishakuSonekiSuiihyoOutput As ZaiFwMenuButton
    Friend WithEvents gpbCSVKessanshoData As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblCSVKessanshoData As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents btnmnuKsCSVKessanshoMappingInput As ZaiFwMenuButton
    Friend WithEvents btnmnuKsCSVKessanshoPreview As ZaiFwMenuButton
    Friend WithEvents btnmnuKsCSVKessanshoOutput As ZaiFwMenuButton
    Friend WithEvents btnmnuKsChushoKaikeiOutput As ZaiFwMenuButton

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ComponentResourceManager As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiFwMenuPageKessan_Hojin))
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.gpbEtc = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.btnmnuKsGokiTaihiSonnekiOutput = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuButton(Me.components)
        Me.btnmnuKsGokiTaihiTaishakuOutput = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuButton(Me.components)
        Me.btnmnuKsSankiHikakuSonnekiOutput = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuButton(Me.components)
        Me.lblEtc = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.gpbKessan = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.btnmnuKsChushoKaikeiOutput = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuButton(Me.components)
        Me.lblKessan = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.btnmnuKsHikakuKessanshoInput = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuButton(Me.components)
        Me.btnmnuKsKessanshoInput = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuButton(Me.components)
        Me.gpbKeieiKeikakuShien = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.btnmnuKsTaishakuSonekiSuiihyoOutput = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuButton(Me.components)
        Me.btnmnuKsKinyuKakudukeOutput = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuButton(Me.components)
        Me.lblKeieiKeikakuShien = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.btnmnuKsKeieiJotaiBunsekiOutput = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuButton(Me.components)
        Me.gpbXBRLData = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.lblXBRLData = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.btnmnuKsXBRLInyoSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuButton(Me.components)
        Me.btnmnuKsXBRLPreview = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuButton(Me.components)
        Me.btnmnuKsXBRLOutput = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuButton(Me.components)
        Me.gpbCSVKessanshoData = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.lblCSVKessanshoData = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.btnmnuKsCSVKessanshoMappingInput = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuButton(Me.components)
        Me.btnmnuKsCSVKessanshoPreview = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuButton(Me.components)
        Me.btnmnuKsCSVKessanshoOutput = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuButton(Me.components)
        CType(Me.gpbEtc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbEtc.SuspendLayout()
        CType(Me.gpbKessan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKessan.SuspendLayout()
        CType(Me.gpbKeieiKeikakuShien, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKeieiKeikakuShien.SuspendLayout()
        CType(Me.gpbXBRLData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbXBRLData.SuspendLayout()
        CType(Me.gpbCSVKessanshoData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbCSVKessanshoData.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "決算関連処理"
        '
        'gpbEtc
        '
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbEtc.ContentAreaAppearance = Appearance1
        Me.gpbEtc.Controls.Add(Me.btnmnuKsGokiTaihiSonnekiOutput)
        Me.gpbEtc.Controls.Add(Me.btnmnuKsGokiTaihiTaishakuOutput)
        Me.gpbEtc.Controls.Add(Me.btnmnuKsSankiHikakuSonnekiOutput)
        Me.gpbEtc.Controls.Add(Me.lblEtc)
        Appearance11.ForeColor = System.Drawing.Color.Blue
        Me.gpbEtc.HeaderAppearance = Appearance11
        Me.gpbEtc.Location = New System.Drawing.Point(304, 52)
        Me.gpbEtc.Name = "gpbEtc"
        Me.gpbEtc.Size = New System.Drawing.Size(280, 130)
        Me.gpbEtc.TabIndex = 4
        '
        'btnmnuKsGokiTaihiSonnekiOutput
        '
        Appearance18.TextHAlignAsString = "Left"
        Me.btnmnuKsGokiTaihiSonnekiOutput.Appearance = Appearance18
        Me.btnmnuKsGokiTaihiSonnekiOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKsGokiTaihiSonnekiOutput.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ToolbarButton
        Me.btnmnuKsGokiTaihiSonnekiOutput.ExecuteEnterClick = False
        Me.btnmnuKsGokiTaihiSonnekiOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKsGokiTaihiSonnekiOutput.Location = New System.Drawing.Point(8, 96)
        Me.btnmnuKsGokiTaihiSonnekiOutput.MenuID = "mnuKsGokiTaihiSonnekiOutput"
        Me.btnmnuKsGokiTaihiSonnekiOutput.MenuNumber = "53"
        Me.btnmnuKsGokiTaihiSonnekiOutput.Name = "btnmnuKsGokiTaihiSonnekiOutput"
        Me.btnmnuKsGokiTaihiSonnekiOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKsGokiTaihiSonnekiOutput.TabIndex = 3
        Me.btnmnuKsGokiTaihiSonnekiOutput.Text = "btnmnuKsGokiTaihiSonnekiOutput"
        Me.btnmnuKsGokiTaihiSonnekiOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuKsGokiTaihiTaishakuOutput
        '
        Appearance65.TextHAlignAsString = "Left"
        Me.btnmnuKsGokiTaihiTaishakuOutput.Appearance = Appearance65
        Me.btnmnuKsGokiTaihiTaishakuOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKsGokiTaihiTaishakuOutput.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ToolbarButton
        Me.btnmnuKsGokiTaihiTaishakuOutput.ExecuteEnterClick = False
        Me.btnmnuKsGokiTaihiTaishakuOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKsGokiTaihiTaishakuOutput.Location = New System.Drawing.Point(8, 70)
        Me.btnmnuKsGokiTaihiTaishakuOutput.MenuID = "mnuKsGokiTaihiTaishakuOutput"
        Me.btnmnuKsGokiTaihiTaishakuOutput.MenuNumber = "52"
        Me.btnmnuKsGokiTaihiTaishakuOutput.Name = "btnmnuKsGokiTaihiTaishakuOutput"
        Me.btnmnuKsGokiTaihiTaishakuOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKsGokiTaihiTaishakuOutput.TabIndex = 2
        Me.btnmnuKsGokiTaihiTaishakuOutput.Text = "btnmnuKsGokiTaihiTaishakuOutput"
        Me.btnmnuKsGokiTaihiTaishakuOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuKsSankiHikakuSonnekiOutput
        '
        Appearance64.TextHAlignAsString = "Left"
        Me.btnmnuKsSankiHikakuSonnekiOutput.Appearance = Appearance64
        Me.btnmnuKsSankiHikakuSonnekiOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKsSankiHikakuSonnekiOutput.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ToolbarButton
        Me.btnmnuKsSankiHikakuSonnekiOutput.ExecuteEnterClick = False
        Me.btnmnuKsSankiHikakuSonnekiOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKsSankiHikakuSonnekiOutput.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuKsSankiHikakuSonnekiOutput.MenuID = "mnuKsSankiHikakuSonnekiOutput"
        Me.btnmnuKsSankiHikakuSonnekiOutput.MenuNumber = "51"
        Me.btnmnuKsSankiHikakuSonnekiOutput.Name = "btnmnuKsSankiHikakuSonnekiOutput"
        Me.btnmnuKsSankiHikakuSonnekiOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKsSankiHikakuSonnekiOutput.TabIndex = 1
        Me.btnmnuKsSankiHikakuSonnekiOutput.Text = "btnmnuKsSankiHikakuSonnekiOutput"
        Me.btnmnuKsSankiHikakuSonnekiOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblEtc
        '
        Appearance5.ImageBackground = CType(ComponentResourceManager.GetObject("Appearance5.ImageBackground"), System.Drawing.Image)
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblEtc.Appearance = Appearance5
        Me.lblEtc.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEtc.Location = New System.Drawing.Point(0, 2)
        Me.lblEtc.Name = "lblEtc"
        Me.lblEtc.Size = New System.Drawing.Size(280, 38)
        Me.lblEtc.TabIndex = 0
        Me.lblEtc.Text = "その他比較資料"
        '
        'gpbKessan
        '
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbKessan.ContentAreaAppearance = Appearance6
        Me.gpbKessan.Controls.Add(Me.btnmnuKsChushoKaikeiOutput)
        Me.gpbKessan.Controls.Add(Me.lblKessan)
        Me.gpbKessan.Controls.Add(Me.btnmnuKsHikakuKessanshoInput)
        Me.gpbKessan.Controls.Add(Me.btnmnuKsKessanshoInput)
        Appearance31.ForeColor = System.Drawing.Color.Blue
        Me.gpbKessan.HeaderAppearance = Appearance31
        Me.gpbKessan.Location = New System.Drawing.Point(8, 52)
        Me.gpbKessan.Name = "gpbKessan"
        Me.gpbKessan.Size = New System.Drawing.Size(280, 130)
        Me.gpbKessan.TabIndex = 1
        '
        'btnmnuKsChushoKaikeiOutput
        '
        Appearance14.TextHAlignAsString = "Left"
        Me.btnmnuKsChushoKaikeiOutput.Appearance = Appearance14
        Me.btnmnuKsChushoKaikeiOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKsChushoKaikeiOutput.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ToolbarButton
        Me.btnmnuKsChushoKaikeiOutput.ExecuteEnterClick = False
        Me.btnmnuKsChushoKaikeiOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKsChushoKaikeiOutput.Location = New System.Drawing.Point(8, 96)
        Me.btnmnuKsChushoKaikeiOutput.MenuID = "mnuKsChushoKaikeiOutput"
        Me.btnmnuKsChushoKaikeiOutput.MenuNumber = "33"
        Me.btnmnuKsChushoKaikeiOutput.Name = "btnmnuKsChushoKaikeiOutput"
        Me.btnmnuKsChushoKaikeiOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKsChushoKaikeiOutput.TabIndex = 3
        Me.btnmnuKsChushoKaikeiOutput.Text = "btnmnuKsChushoKaikeiOutput"
        Me.btnmnuKsChushoKaikeiOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblKessan
        '
        Appearance9.ImageBackground = CType(ComponentResourceManager.GetObject("Appearance9.ImageBackground"), System.Drawing.Image)
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblKessan.Appearance = Appearance9
        Me.lblKessan.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessan.Location = New System.Drawing.Point(0, 2)
        Me.lblKessan.Name = "lblKessan"
        Me.lblKessan.Size = New System.Drawing.Size(280, 38)
        Me.lblKessan.TabIndex = 0
        Me.lblKessan.Text = "決算関連"
        '
        'btnmnuKsHikakuKessanshoInput
        '
        Appearance7.TextHAlignAsString = "Left"
        Me.btnmnuKsHikakuKessanshoInput.Appearance = Appearance7
        Me.btnmnuKsHikakuKessanshoInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKsHikakuKessanshoInput.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ToolbarButton
        Me.btnmnuKsHikakuKessanshoInput.ExecuteEnterClick = False
        Me.btnmnuKsHikakuKessanshoInput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKsHikakuKessanshoInput.Location = New System.Drawing.Point(8, 70)
        Me.btnmnuKsHikakuKessanshoInput.MenuID = "mnuKsHikakuKessanshoInput"
        Me.btnmnuKsHikakuKessanshoInput.MenuNumber = "32"
        Me.btnmnuKsHikakuKessanshoInput.Name = "btnmnuKsHikakuKessanshoInput"
        Me.btnmnuKsHikakuKessanshoInput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKsHikakuKessanshoInput.TabIndex = 2
        Me.btnmnuKsHikakuKessanshoInput.Text = "btnmnuKsHikakuKessanshoInput"
        Me.btnmnuKsHikakuKessanshoInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuKsKessanshoInput
        '
        Appearance2.TextHAlignAsString = "Left"
        Me.btnmnuKsKessanshoInput.Appearance = Appearance2
        Me.btnmnuKsKessanshoInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKsKessanshoInput.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ToolbarButton
        Me.btnmnuKsKessanshoInput.ExecuteEnterClick = False
        Me.btnmnuKsKessanshoInput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKsKessanshoInput.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuKsKessanshoInput.MenuID = "mnuKsKessanshoInput"
        Me.btnmnuKsKessanshoInput.MenuNumber = "31"
        Me.btnmnuKsKessanshoInput.Name = "btnmnuKsKessanshoInput"
        Me.btnmnuKsKessanshoInput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKsKessanshoInput.TabIndex = 1
        Me.btnmnuKsKessanshoInput.Text = "btnmnuKsKessanshoInput"
        Me.btnmnuKsKessanshoInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'gpbKeieiKeikakuShien
        '
        Appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbKeieiKeikakuShien.ContentAreaAppearance = Appearance17
        Me.gpbKeieiKeikakuShien.Controls.Add(Me.btnmnuKsTaishakuSonekiSuiihyoOutput)
        Me.gpbKeieiKeikakuShien.Controls.Add(Me.btnmnuKsKinyuKakudukeOutput)
        Me.gpbKeieiKeikakuShien.Controls.Add(Me.lblKeieiKeikakuShien)
        Me.gpbKeieiKeikakuShien.Controls.Add(Me.btnmnuKsKeieiJotaiBunsekiOutput)
        Appearance43.ForeColor = System.Drawing.Color.Blue
        Me.gpbKeieiKeikakuShien.HeaderAppearance = Appearance43
        Me.gpbKeieiKeikakuShien.Location = New System.Drawing.Point(304, 185)
        Me.gpbKeieiKeikakuShien.Name = "gpbKeieiKeikakuShien"
        Me.gpbKeieiKeikakuShien.Size = New System.Drawing.Size(280, 130)
        Me.gpbKeieiKeikakuShien.TabIndex = 5
        '
        'btnmnuKsTaishakuSonekiSuiihyoOutput
        '
        Appearance24.TextHAlignAsString = "Left"
        Me.btnmnuKsTaishakuSonekiSuiihyoOutput.Appearance = Appearance24
        Me.btnmnuKsTaishakuSonekiSuiihyoOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKsTaishakuSonekiSuiihyoOutput.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ToolbarButton
        Me.btnmnuKsTaishakuSonekiSuiihyoOutput.ExecuteEnterClick = False
        Me.btnmnuKsTaishakuSonekiSuiihyoOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKsTaishakuSonekiSuiihyoOutput.Location = New System.Drawing.Point(8, 96)
        Me.btnmnuKsTaishakuSonekiSuiihyoOutput.MenuID = "mnuKsTaishakuSonekiSuiihyoOutput"
        Me.btnmnuKsTaishakuSonekiSuiihyoOutput.MenuNumber = "73"
        Me.btnmnuKsTaishakuSonekiSuiihyoOutput.Name = "btnmnuKsTaishakuSonekiSuiihyoOutput"
        Me.btnmnuKsTaishakuSonekiSuiihyoOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKsTaishakuSonekiSuiihyoOutput.TabIndex = 3
        Me.btnmnuKsTaishakuSonekiSuiihyoOutput.Text = "btnmnuKsTaishakuSonekiSuiihyoOutput"
        Me.btnmnuKsTaishakuSonekiSuiihyoOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuKsKinyuKakudukeOutput
        '
        Appearance23.TextHAlignAsString = "Left"
        Me.btnmnuKsKinyuKakudukeOutput.Appearance = Appearance23
        Me.btnmnuKsKinyuKakudukeOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKsKinyuKakudukeOutput.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ToolbarButton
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
        Appearance16.ImageBackground = CType(ComponentResourceManager.GetObject("Appearance16.ImageBackground"), System.Drawing.Image)
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblKeieiKeikakuShien.Appearance = Appearance16
        Me.lblKeieiKeikakuShien.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeieiKeikakuShien.Location = New System.Drawing.Point(0, 2)
        Me.lblKeieiKeikakuShien.Name = "lblKeieiKeikakuShien"
        Me.lblKeieiKeikakuShien.Size = New System.Drawing.Size(280, 38)
        Me.lblKeieiKeikakuShien.TabIndex = 0
        Me.lblKeieiKeikakuShien.Text = "経営計画支援"
        '
        'btnmnuKsKeieiJotaiBunsekiOutput
        '
        Appearance79.TextHAlignAsString = "Left"
        Me.btnmnuKsKeieiJotaiBunsekiOutput.Appearance = Appearance79
        Me.btnmnuKsKeieiJotaiBunsekiOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKsKeieiJotaiBunsekiOutput.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ToolbarButton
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
        'gpbXBRLData
        '
        Appearance19.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbXBRLData.ContentAreaAppearance = Appearance19
        Me.gpbXBRLData.Controls.Add(Me.lblXBRLData)
        Me.gpbXBRLData.Controls.Add(Me.btnmnuKsXBRLInyoSettei)
        Me.gpbXBRLData.Controls.Add(Me.btnmnuKsXBRLPreview)
        Me.gpbXBRLData.Controls.Add(Me.btnmnuKsXBRLOutput)
        Appearance61.ForeColor = System.Drawing.Color.Blue
        Me.gpbXBRLData.HeaderAppearance = Appearance61
        Me.gpbXBRLData.Location = New System.Drawing.Point(8, 185)
        Me.gpbXBRLData.Name = "gpbXBRLData"
        Me.gpbXBRLData.Size = New System.Drawing.Size(280, 130)
        Me.gpbXBRLData.TabIndex = 2
        '
        'lblXBRLData
        '
        Appearance20.ImageBackground = CType(ComponentResourceManager.GetObject("Appearance20.ImageBackground"), System.Drawing.Image)
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblXBRLData.Appearance = Appearance20
        Me.lblXBRLData.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblXBRLData.Location = New System.Drawing.Point(0, 2)
        Me.lblXBRLData.Name = "lblXBRLData"
        Me.lblXBRLData.Size = New System.Drawing.Size(280, 38)
        Me.lblXBRLData.TabIndex = 0
        Me.lblXBRLData.Text = "XBRL決算書データ確認"
        '
        'btnmnuKsXBRLInyoSettei
        '
        Appearance3.TextHAlignAsString = "Left"
        Me.btnmnuKsXBRLInyoSettei.Appearance = Appearance3
        Me.btnmnuKsXBRLInyoSettei.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKsXBRLInyoSettei.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ToolbarButton
        Me.btnmnuKsXBRLInyoSettei.ExecuteEnterClick = False
        Me.btnmnuKsXBRLInyoSettei.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKsXBRLInyoSettei.Location = New System.Drawing.Point(8, 96)
        Me.btnmnuKsXBRLInyoSettei.MenuID = "mnuKsXBRLInyoSettei"
        Me.btnmnuKsXBRLInyoSettei.MenuNumber = "43"
        Me.btnmnuKsXBRLInyoSettei.Name = "btnmnuKsXBRLInyoSettei"
        Me.btnmnuKsXBRLInyoSettei.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKsXBRLInyoSettei.TabIndex = 4
        Me.btnmnuKsXBRLInyoSettei.Text = "btnmnuKsXBRLInyoSettei"
        Me.btnmnuKsXBRLInyoSettei.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuKsXBRLPreview
        '
        Appearance4.TextHAlignAsString = "Left"
        Me.btnmnuKsXBRLPreview.Appearance = Appearance4
        Me.btnmnuKsXBRLPreview.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKsXBRLPreview.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ToolbarButton
        Me.btnmnuKsXBRLPreview.ExecuteEnterClick = False
        Me.btnmnuKsXBRLPreview.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKsXBRLPreview.Location = New System.Drawing.Point(8, 70)
        Me.btnmnuKsXBRLPreview.MenuID = "mnuKsXBRLPreview"
        Me.btnmnuKsXBRLPreview.MenuNumber = "42"
        Me.btnmnuKsXBRLPreview.Name = "btnmnuKsXBRLPreview"
        Me.btnmnuKsXBRLPreview.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKsXBRLPreview.TabIndex = 2
        Me.btnmnuKsXBRLPreview.Text = "btnmnuKsXBRLPreview"
        Me.btnmnuKsXBRLPreview.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuKsXBRLOutput
        '
        Appearance8.TextHAlignAsString = "Left"
        Me.btnmnuKsXBRLOutput.Appearance = Appearance8
        Me.btnmnuKsXBRLOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKsXBRLOutput.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ToolbarButton
        Me.btnmnuKsXBRLOutput.ExecuteEnterClick = False
        Me.btnmnuKsXBRLOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKsXBRLOutput.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuKsXBRLOutput.MenuID = "mnuKsXBRLOutput"
        Me.btnmnuKsXBRLOutput.MenuNumber = "41"
        Me.btnmnuKsXBRLOutput.Name = "btnmnuKsXBRLOutput"
        Me.btnmnuKsXBRLOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKsXBRLOutput.TabIndex = 1
        Me.btnmnuKsXBRLOutput.Text = "btnmnuKsXBRLOutput"
        Me.btnmnuKsXBRLOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'gpbCSVKessanshoData
        '
        Appearance50.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbCSVKessanshoData.ContentAreaAppearance = Appearance50
        Me.gpbCSVKessanshoData.Controls.Add(Me.lblCSVKessanshoData)
        Me.gpbCSVKessanshoData.Controls.Add(Me.btnmnuKsCSVKessanshoMappingInput)
        Me.gpbCSVKessanshoData.Controls.Add(Me.btnmnuKsCSVKessanshoPreview)
        Me.gpbCSVKessanshoData.Controls.Add(Me.btnmnuKsCSVKessanshoOutput)
        Appearance69.ForeColor = System.Drawing.Color.Blue
        Me.gpbCSVKessanshoData.HeaderAppearance = Appearance69
        Me.gpbCSVKessanshoData.Location = New System.Drawing.Point(8, 318)
        Me.gpbCSVKessanshoData.Name = "gpbCSVKessanshoData"
        Me.gpbCSVKessanshoData.Size = New System.Drawing.Size(280, 130)
        Me.gpbCSVKessanshoData.TabIndex = 3
        '
        'lblCSVKessanshoData
        '
        Appearance26.ImageBackground = CType(ComponentResourceManager.GetObject("Appearance26.ImageBackground"), System.Drawing.Image)
        Appearance26.TextHAlignAsString = "Center"
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblCSVKessanshoData.Appearance = Appearance26
        Me.lblCSVKessanshoData.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCSVKessanshoData.Location = New System.Drawing.Point(0, 2)
        Me.lblCSVKessanshoData.Name = "lblCSVKessanshoData"
        Me.lblCSVKessanshoData.Size = New System.Drawing.Size(280, 38)
        Me.lblCSVKessanshoData.TabIndex = 0
        Me.lblCSVKessanshoData.Text = "CSV形式決算書データ確認"
        '
        'btnmnuKsCSVKessanshoMappingInput
        '
        Appearance80.TextHAlignAsString = "Left"
        Me.btnmnuKsCSVKessanshoMappingInput.Appearance = Appearance80
        Me.btnmnuKsCSVKessanshoMappingInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKsCSVKessanshoMappingInput.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ToolbarButton
        Me.btnmnuKsCSVKessanshoMappingInput.ExecuteEnterClick = False
        Me.btnmnuKsCSVKessanshoMappingInput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKsCSVKessanshoMappingInput.Location = New System.Drawing.Point(8, 96)
        Me.btnmnuKsCSVKessanshoMappingInput.MenuID = "mnuKsCSVKessanshoMappingInput"
        Me.btnmnuKsCSVKessanshoMappingInput.MenuNumber = "47"
        Me.btnmnuKsCSVKessanshoMappingInput.Name = "btnmnuKsCSVKessanshoMappingInput"
        Me.btnmnuKsCSVKessanshoMappingInput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKsCSVKessanshoMappingInput.TabIndex = 4
        Me.btnmnuKsCSVKessanshoMappingInput.Text = "btnmnuKsCSVKessanshoMappingInput"
        Me.btnmnuKsCSVKessanshoMappingInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuKsCSVKessanshoPreview
        '
        Appearance77.TextHAlignAsString = "Left"
        Me.btnmnuKsCSVKessanshoPreview.Appearance = Appearance77
        Me.btnmnuKsCSVKessanshoPreview.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKsCSVKessanshoPreview.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ToolbarButton
        Me.btnmnuKsCSVKessanshoPreview.ExecuteEnterClick = False
        Me.btnmnuKsCSVKessanshoPreview.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKsCSVKessanshoPreview.Location = New System.Drawing.Point(8, 70)
        Me.btnmnuKsCSVKessanshoPreview.MenuID = "mnuKsCSVKessanshoPreview"
        Me.btnmnuKsCSVKessanshoPreview.MenuNumber = "46"
        Me.btnmnuKsCSVKessanshoPreview.Name = "btnmnuKsCSVKessanshoPreview"
        Me.btnmnuKsCSVKessanshoPreview.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKsCSVKessanshoPreview.TabIndex = 2
        Me.btnmnuKsCSVKessanshoPreview.Text = "btnmnuKsCSVKessanshoPreview"
        Me.btnmnuKsCSVKessanshoPreview.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuKsCSVKessanshoOutput
        '
        Appearance34.TextHAlignAsString = "Left"
        Me.btnmnuKsCSVKessanshoOutput.Appearance = Appearance34
        Me.btnmnuKsCSVKessanshoOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKsCSVKessanshoOutput.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ToolbarButton
        Me.btnmnuKsCSVKessanshoOutput.ExecuteEnterClick = False
        Me.btnmnuKsCSVKessanshoOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKsCSVKessanshoOutput.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuKsCSVKessanshoOutput.MenuID = "mnuKsCSVKessanshoOutput"
        Me.btnmnuKsCSVKessanshoOutput.MenuNumber = "45"
        Me.btnmnuKsCSVKessanshoOutput.Name = "btnmnuKsCSVKessanshoOutput"
        Me.btnmnuKsCSVKessanshoOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKsCSVKessanshoOutput.TabIndex = 1
        Me.btnmnuKsCSVKessanshoOutput.Text = "btnmnuKsCSVKessanshoOutput"
        Me.btnmnuKsCSVKessanshoOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'ZaiFwMenuPageKessan_Hojin
        '
        Me.Controls.Add(Me.gpbCSVKessanshoData)
        Me.Controls.Add(Me.gpbXBRLData)
        Me.Controls.Add(Me.gpbKeieiKeikakuShien)
        Me.Controls.Add(Me.gpbEtc)
        Me.Controls.Add(Me.gpbKessan)
        Me.Name = "ZaiFwMenuPageKessan_Hojin"
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbKessan, 0)
        Me.Controls.SetChildIndex(Me.gpbEtc, 0)
        Me.Controls.SetChildIndex(Me.gpbKeieiKeikakuShien, 0)
        Me.Controls.SetChildIndex(Me.gpbXBRLData, 0)
        Me.Controls.SetChildIndex(Me.gpbCSVKessanshoData, 0)
        CType(Me.gpbEtc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbEtc.ResumeLayout(False)
        CType(Me.gpbKessan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKessan.ResumeLayout(False)
        CType(Me.gpbKeieiKeikakuShien, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKeieiKeikakuShien.ResumeLayout(False)
        CType(Me.gpbXBRLData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbXBRLData.ResumeLayout(False)
        CType(Me.gpbCSVKessanshoData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbCSVKessanshoData.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
