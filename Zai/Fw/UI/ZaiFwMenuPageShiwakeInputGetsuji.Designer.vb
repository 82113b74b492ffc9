<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZaiFwMenuPageShiwakeInputGetsuji
    Inherits ZaiFwMenuPageBase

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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiFwMenuPageShiwakeInputGetsuji))
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.gpbTsuki = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.btnmnuGtNikiHikakuSonnekiOutput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuGtNikiHikakuTaishakuOutput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuGtNenIkkatsuFurikaeKeisan = New ZaiFwMenuButton(Me.components)
        Me.btnmnuGtRengetsuSonnekiOutput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuGtRengetsuTaishakuOutput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuGtYoyakuRenzokuOutput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuGtSeisanhyoOutput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuGtNikiHikakuShisanhyoOutput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuGtShisanhyoOutput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuGtHojoMotochoOutput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuGtMotochoOutput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuGtShiwakeNikkichoOutput = New ZaiFwMenuButton(Me.components)
        Me.lblTsuki = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.btnmnuGtSuitochoOutput = New ZaiFwMenuButton(Me.components)
        Me.gpbShiwake = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.btnmnuSwJidoTanaoroshiKeisan = New ZaiFwMenuButton(Me.components)
        Me.btnmnuSwNikkeiHyo = New ZaiFwMenuButton(Me.components)
        Me.lblShiwake = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.btnmnuSwFurikaeDenpyoOutput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuSwCheckListOutput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuSwVerify = New ZaiFwMenuButton(Me.components)
        Me.btnmnuSwBunsanHanneiShori = New ZaiFwMenuButton(Me.components)
        Me.btnmnuSwShiwakeInput = New ZaiFwMenuButton(Me.components)
        Me.gpbKankyoSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.btnmnuCmmMachineSetting = New ZaiFwMenuButton(Me.components)
        Me.lblKankyoSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.btnmnuSwShiwakeOverlapCheck = New ZaiFwMenuButton(Me.components)
        CType(Me.gpbTsuki, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbTsuki.SuspendLayout()
        CType(Me.gpbShiwake, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShiwake.SuspendLayout()
        CType(Me.gpbKankyoSettei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKankyoSettei.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "仕訳入力・月次処理"
        '
        'gpbTsuki
        '
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbTsuki.ContentAreaAppearance = Appearance1
        Me.gpbTsuki.Controls.Add(Me.btnmnuGtNikiHikakuSonnekiOutput)
        Me.gpbTsuki.Controls.Add(Me.btnmnuGtNikiHikakuTaishakuOutput)
        Me.gpbTsuki.Controls.Add(Me.btnmnuGtNenIkkatsuFurikaeKeisan)
        Me.gpbTsuki.Controls.Add(Me.btnmnuGtRengetsuSonnekiOutput)
        Me.gpbTsuki.Controls.Add(Me.btnmnuGtRengetsuTaishakuOutput)
        Me.gpbTsuki.Controls.Add(Me.btnmnuGtYoyakuRenzokuOutput)
        Me.gpbTsuki.Controls.Add(Me.btnmnuGtSeisanhyoOutput)
        Me.gpbTsuki.Controls.Add(Me.btnmnuGtNikiHikakuShisanhyoOutput)
        Me.gpbTsuki.Controls.Add(Me.btnmnuGtShisanhyoOutput)
        Me.gpbTsuki.Controls.Add(Me.btnmnuGtHojoMotochoOutput)
        Me.gpbTsuki.Controls.Add(Me.btnmnuGtMotochoOutput)
        Me.gpbTsuki.Controls.Add(Me.btnmnuGtShiwakeNikkichoOutput)
        Me.gpbTsuki.Controls.Add(Me.lblTsuki)
        Me.gpbTsuki.Controls.Add(Me.btnmnuGtSuitochoOutput)
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbTsuki.HeaderAppearance = Appearance2
        Me.gpbTsuki.Location = New System.Drawing.Point(304, 52)
        Me.gpbTsuki.Name = "gpbTsuki"
        Me.gpbTsuki.Size = New System.Drawing.Size(280, 390)
        Me.gpbTsuki.TabIndex = 3
        '
        'btnmnuGtNikiHikakuSonnekiOutput
        '
        Appearance3.TextHAlignAsString = "Left"
        Me.btnmnuGtNikiHikakuSonnekiOutput.Appearance = Appearance3
        Me.btnmnuGtNikiHikakuSonnekiOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuGtNikiHikakuSonnekiOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuGtNikiHikakuSonnekiOutput.ExecuteEnterClick = False
        Me.btnmnuGtNikiHikakuSonnekiOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuGtNikiHikakuSonnekiOutput.Location = New System.Drawing.Point(8, 356)
        Me.btnmnuGtNikiHikakuSonnekiOutput.MenuID = "mnuGtNikiHikakuSonnekiOutput"
        Me.btnmnuGtNikiHikakuSonnekiOutput.MenuNumber = "62"
        Me.btnmnuGtNikiHikakuSonnekiOutput.Name = "btnmnuGtNikiHikakuSonnekiOutput"
        Me.btnmnuGtNikiHikakuSonnekiOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuGtNikiHikakuSonnekiOutput.TabIndex = 13
        Me.btnmnuGtNikiHikakuSonnekiOutput.Text = "btnmnuGtNikiHikakuSonnekiOutput"
        Me.btnmnuGtNikiHikakuSonnekiOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuGtNikiHikakuTaishakuOutput
        '
        Appearance4.TextHAlignAsString = "Left"
        Me.btnmnuGtNikiHikakuTaishakuOutput.Appearance = Appearance4
        Me.btnmnuGtNikiHikakuTaishakuOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuGtNikiHikakuTaishakuOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuGtNikiHikakuTaishakuOutput.ExecuteEnterClick = False
        Me.btnmnuGtNikiHikakuTaishakuOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuGtNikiHikakuTaishakuOutput.Location = New System.Drawing.Point(8, 330)
        Me.btnmnuGtNikiHikakuTaishakuOutput.MenuID = "mnuGtNikiHikakuTaishakuOutput"
        Me.btnmnuGtNikiHikakuTaishakuOutput.MenuNumber = "61"
        Me.btnmnuGtNikiHikakuTaishakuOutput.Name = "btnmnuGtNikiHikakuTaishakuOutput"
        Me.btnmnuGtNikiHikakuTaishakuOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuGtNikiHikakuTaishakuOutput.TabIndex = 12
        Me.btnmnuGtNikiHikakuTaishakuOutput.Text = "btnmnuGtNikiHikakuTaishakuOutput"
        Me.btnmnuGtNikiHikakuTaishakuOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuGtNenIkkatsuFurikaeKeisan
        '
        Appearance5.TextHAlignAsString = "Left"
        Me.btnmnuGtNenIkkatsuFurikaeKeisan.Appearance = Appearance5
        Me.btnmnuGtNenIkkatsuFurikaeKeisan.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuGtNenIkkatsuFurikaeKeisan.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuGtNenIkkatsuFurikaeKeisan.ExecuteEnterClick = False
        Me.btnmnuGtNenIkkatsuFurikaeKeisan.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuGtNenIkkatsuFurikaeKeisan.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuGtNenIkkatsuFurikaeKeisan.MenuID = "mnuGtNenIkkatsuFurikaeKeisan"
        Me.btnmnuGtNenIkkatsuFurikaeKeisan.MenuNumber = "50"
        Me.btnmnuGtNenIkkatsuFurikaeKeisan.Name = "btnmnuGtNenIkkatsuFurikaeKeisan"
        Me.btnmnuGtNenIkkatsuFurikaeKeisan.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuGtNenIkkatsuFurikaeKeisan.TabIndex = 1
        Me.btnmnuGtNenIkkatsuFurikaeKeisan.Text = "btnmnuGtNenIkkatsuFurikaeKeisan"
        Me.btnmnuGtNenIkkatsuFurikaeKeisan.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuGtRengetsuSonnekiOutput
        '
        Appearance6.TextHAlignAsString = "Left"
        Me.btnmnuGtRengetsuSonnekiOutput.Appearance = Appearance6
        Me.btnmnuGtRengetsuSonnekiOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuGtRengetsuSonnekiOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuGtRengetsuSonnekiOutput.ExecuteEnterClick = False
        Me.btnmnuGtRengetsuSonnekiOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuGtRengetsuSonnekiOutput.Location = New System.Drawing.Point(8, 304)
        Me.btnmnuGtRengetsuSonnekiOutput.MenuID = "mnuGtRengetsuSonnekiOutput"
        Me.btnmnuGtRengetsuSonnekiOutput.MenuNumber = "60"
        Me.btnmnuGtRengetsuSonnekiOutput.Name = "btnmnuGtRengetsuSonnekiOutput"
        Me.btnmnuGtRengetsuSonnekiOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuGtRengetsuSonnekiOutput.TabIndex = 11
        Me.btnmnuGtRengetsuSonnekiOutput.Text = "btnmnuGtRengetsuSonnekiOutput"
        Me.btnmnuGtRengetsuSonnekiOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuGtRengetsuTaishakuOutput
        '
        Appearance7.TextHAlignAsString = "Left"
        Me.btnmnuGtRengetsuTaishakuOutput.Appearance = Appearance7
        Me.btnmnuGtRengetsuTaishakuOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuGtRengetsuTaishakuOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuGtRengetsuTaishakuOutput.ExecuteEnterClick = False
        Me.btnmnuGtRengetsuTaishakuOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuGtRengetsuTaishakuOutput.Location = New System.Drawing.Point(8, 278)
        Me.btnmnuGtRengetsuTaishakuOutput.MenuID = "mnuGtRengetsuTaishakuOutput"
        Me.btnmnuGtRengetsuTaishakuOutput.MenuNumber = "59"
        Me.btnmnuGtRengetsuTaishakuOutput.Name = "btnmnuGtRengetsuTaishakuOutput"
        Me.btnmnuGtRengetsuTaishakuOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuGtRengetsuTaishakuOutput.TabIndex = 10
        Me.btnmnuGtRengetsuTaishakuOutput.Text = "btnmnuGtRengetsuTaishakuOutput"
        Me.btnmnuGtRengetsuTaishakuOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuGtYoyakuRenzokuOutput
        '
        Appearance8.TextHAlignAsString = "Left"
        Me.btnmnuGtYoyakuRenzokuOutput.Appearance = Appearance8
        Me.btnmnuGtYoyakuRenzokuOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuGtYoyakuRenzokuOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuGtYoyakuRenzokuOutput.ExecuteEnterClick = False
        Me.btnmnuGtYoyakuRenzokuOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuGtYoyakuRenzokuOutput.Location = New System.Drawing.Point(8, 252)
        Me.btnmnuGtYoyakuRenzokuOutput.MenuID = "mnuGtYoyakuRenzokuOutput"
        Me.btnmnuGtYoyakuRenzokuOutput.MenuNumber = "58"
        Me.btnmnuGtYoyakuRenzokuOutput.Name = "btnmnuGtYoyakuRenzokuOutput"
        Me.btnmnuGtYoyakuRenzokuOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuGtYoyakuRenzokuOutput.TabIndex = 9
        Me.btnmnuGtYoyakuRenzokuOutput.Text = "btnmnuGtYoyakuRenzokuOutput"
        Me.btnmnuGtYoyakuRenzokuOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuGtSeisanhyoOutput
        '
        Appearance9.TextHAlignAsString = "Left"
        Me.btnmnuGtSeisanhyoOutput.Appearance = Appearance9
        Me.btnmnuGtSeisanhyoOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuGtSeisanhyoOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuGtSeisanhyoOutput.ExecuteEnterClick = False
        Me.btnmnuGtSeisanhyoOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuGtSeisanhyoOutput.Location = New System.Drawing.Point(8, 200)
        Me.btnmnuGtSeisanhyoOutput.MenuID = "mnuGtSeisanhyoOutput"
        Me.btnmnuGtSeisanhyoOutput.MenuNumber = "56"
        Me.btnmnuGtSeisanhyoOutput.Name = "btnmnuGtSeisanhyoOutput"
        Me.btnmnuGtSeisanhyoOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuGtSeisanhyoOutput.TabIndex = 7
        Me.btnmnuGtSeisanhyoOutput.Text = "btnmnuGtSeisanhyoOutput"
        Me.btnmnuGtSeisanhyoOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuGtNikiHikakuShisanhyoOutput
        '
        Appearance10.TextHAlignAsString = "Left"
        Me.btnmnuGtNikiHikakuShisanhyoOutput.Appearance = Appearance10
        Me.btnmnuGtNikiHikakuShisanhyoOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuGtNikiHikakuShisanhyoOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuGtNikiHikakuShisanhyoOutput.ExecuteEnterClick = False
        Me.btnmnuGtNikiHikakuShisanhyoOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuGtNikiHikakuShisanhyoOutput.Location = New System.Drawing.Point(8, 174)
        Me.btnmnuGtNikiHikakuShisanhyoOutput.MenuID = "mnuGtNikiHikakuShisanhyoOutput"
        Me.btnmnuGtNikiHikakuShisanhyoOutput.MenuNumber = "55"
        Me.btnmnuGtNikiHikakuShisanhyoOutput.Name = "btnmnuGtNikiHikakuShisanhyoOutput"
        Me.btnmnuGtNikiHikakuShisanhyoOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuGtNikiHikakuShisanhyoOutput.TabIndex = 6
        Me.btnmnuGtNikiHikakuShisanhyoOutput.Text = "btnmnuGtNikiHikakuShisanhyoOutput"
        Me.btnmnuGtNikiHikakuShisanhyoOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuGtShisanhyoOutput
        '
        Appearance11.TextHAlignAsString = "Left"
        Me.btnmnuGtShisanhyoOutput.Appearance = Appearance11
        Me.btnmnuGtShisanhyoOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuGtShisanhyoOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuGtShisanhyoOutput.ExecuteEnterClick = False
        Me.btnmnuGtShisanhyoOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuGtShisanhyoOutput.Location = New System.Drawing.Point(8, 148)
        Me.btnmnuGtShisanhyoOutput.MenuID = "mnuGtShisanhyoOutput"
        Me.btnmnuGtShisanhyoOutput.MenuNumber = "54"
        Me.btnmnuGtShisanhyoOutput.Name = "btnmnuGtShisanhyoOutput"
        Me.btnmnuGtShisanhyoOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuGtShisanhyoOutput.TabIndex = 5
        Me.btnmnuGtShisanhyoOutput.Text = "btnmnuGtShisanhyoOutput"
        Me.btnmnuGtShisanhyoOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuGtHojoMotochoOutput
        '
        Appearance12.TextHAlignAsString = "Left"
        Me.btnmnuGtHojoMotochoOutput.Appearance = Appearance12
        Me.btnmnuGtHojoMotochoOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuGtHojoMotochoOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuGtHojoMotochoOutput.ExecuteEnterClick = False
        Me.btnmnuGtHojoMotochoOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuGtHojoMotochoOutput.Location = New System.Drawing.Point(8, 122)
        Me.btnmnuGtHojoMotochoOutput.MenuID = "mnuGtHojoMotochoOutput"
        Me.btnmnuGtHojoMotochoOutput.MenuNumber = "53"
        Me.btnmnuGtHojoMotochoOutput.Name = "btnmnuGtHojoMotochoOutput"
        Me.btnmnuGtHojoMotochoOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuGtHojoMotochoOutput.TabIndex = 4
        Me.btnmnuGtHojoMotochoOutput.Text = "btnmnuGtHojoMotochoOutput"
        Me.btnmnuGtHojoMotochoOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuGtMotochoOutput
        '
        Appearance13.TextHAlignAsString = "Left"
        Me.btnmnuGtMotochoOutput.Appearance = Appearance13
        Me.btnmnuGtMotochoOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuGtMotochoOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuGtMotochoOutput.ExecuteEnterClick = False
        Me.btnmnuGtMotochoOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuGtMotochoOutput.Location = New System.Drawing.Point(8, 96)
        Me.btnmnuGtMotochoOutput.MenuID = "mnuGtMotochoOutput"
        Me.btnmnuGtMotochoOutput.MenuNumber = "52"
        Me.btnmnuGtMotochoOutput.Name = "btnmnuGtMotochoOutput"
        Me.btnmnuGtMotochoOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuGtMotochoOutput.TabIndex = 3
        Me.btnmnuGtMotochoOutput.Text = "btnmnuGtMotochoOutput"
        Me.btnmnuGtMotochoOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuGtShiwakeNikkichoOutput
        '
        Appearance15.TextHAlignAsString = "Left"
        Me.btnmnuGtShiwakeNikkichoOutput.Appearance = Appearance15
        Me.btnmnuGtShiwakeNikkichoOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuGtShiwakeNikkichoOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuGtShiwakeNikkichoOutput.ExecuteEnterClick = False
        Me.btnmnuGtShiwakeNikkichoOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuGtShiwakeNikkichoOutput.Location = New System.Drawing.Point(8, 70)
        Me.btnmnuGtShiwakeNikkichoOutput.MenuID = "mnuGtShiwakeNikkichoOutput"
        Me.btnmnuGtShiwakeNikkichoOutput.MenuNumber = "51"
        Me.btnmnuGtShiwakeNikkichoOutput.Name = "btnmnuGtShiwakeNikkichoOutput"
        Me.btnmnuGtShiwakeNikkichoOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuGtShiwakeNikkichoOutput.TabIndex = 2
        Me.btnmnuGtShiwakeNikkichoOutput.Text = "btnmnuGtShiwakeNikkichoOutput"
        Me.btnmnuGtShiwakeNikkichoOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblTsuki
        '
        Appearance14.ImageBackground = CType(resources.GetObject("Appearance14.ImageBackground"), System.Drawing.Image)
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblTsuki.Appearance = Appearance14
        Me.lblTsuki.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsuki.Location = New System.Drawing.Point(0, 2)
        Me.lblTsuki.Name = "lblTsuki"
        Me.lblTsuki.Size = New System.Drawing.Size(280, 38)
        Me.lblTsuki.TabIndex = 0
        Me.lblTsuki.Text = "月次資料出力処理"
        '
        'btnmnuGtSuitochoOutput
        '
        Appearance16.TextHAlignAsString = "Left"
        Me.btnmnuGtSuitochoOutput.Appearance = Appearance16
        Me.btnmnuGtSuitochoOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuGtSuitochoOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuGtSuitochoOutput.ExecuteEnterClick = False
        Me.btnmnuGtSuitochoOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuGtSuitochoOutput.Location = New System.Drawing.Point(8, 226)
        Me.btnmnuGtSuitochoOutput.MenuID = "mnuGtSuitochoOutput"
        Me.btnmnuGtSuitochoOutput.MenuNumber = "57"
        Me.btnmnuGtSuitochoOutput.Name = "btnmnuGtSuitochoOutput"
        Me.btnmnuGtSuitochoOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuGtSuitochoOutput.TabIndex = 8
        Me.btnmnuGtSuitochoOutput.Text = "btnmnuGtSuitochoOutput"
        Me.btnmnuGtSuitochoOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'gpbShiwake
        '
        Appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbShiwake.ContentAreaAppearance = Appearance17
        Me.gpbShiwake.Controls.Add(Me.btnmnuSwShiwakeOverlapCheck)
        Me.gpbShiwake.Controls.Add(Me.btnmnuSwJidoTanaoroshiKeisan)
        Me.gpbShiwake.Controls.Add(Me.btnmnuSwNikkeiHyo)
        Me.gpbShiwake.Controls.Add(Me.lblShiwake)
        Me.gpbShiwake.Controls.Add(Me.btnmnuSwFurikaeDenpyoOutput)
        Me.gpbShiwake.Controls.Add(Me.btnmnuSwCheckListOutput)
        Me.gpbShiwake.Controls.Add(Me.btnmnuSwVerify)
        Me.gpbShiwake.Controls.Add(Me.btnmnuSwBunsanHanneiShori)
        Me.gpbShiwake.Controls.Add(Me.btnmnuSwShiwakeInput)
        Appearance18.ForeColor = System.Drawing.Color.Blue
        Me.gpbShiwake.HeaderAppearance = Appearance18
        Me.gpbShiwake.Location = New System.Drawing.Point(8, 52)
        Me.gpbShiwake.Name = "gpbShiwake"
        Me.gpbShiwake.Size = New System.Drawing.Size(280, 312)
        Me.gpbShiwake.TabIndex = 1
        '
        'btnmnuSwJidoTanaoroshiKeisan
        '
        Appearance19.TextHAlignAsString = "Left"
        Me.btnmnuSwJidoTanaoroshiKeisan.Appearance = Appearance19
        Me.btnmnuSwJidoTanaoroshiKeisan.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuSwJidoTanaoroshiKeisan.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuSwJidoTanaoroshiKeisan.ExecuteEnterClick = False
        Me.btnmnuSwJidoTanaoroshiKeisan.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuSwJidoTanaoroshiKeisan.Location = New System.Drawing.Point(8, 226)
        Me.btnmnuSwJidoTanaoroshiKeisan.MenuID = "mnuSwJidoTanaoroshiKeisan"
        Me.btnmnuSwJidoTanaoroshiKeisan.MenuNumber = "38"
        Me.btnmnuSwJidoTanaoroshiKeisan.Name = "btnmnuSwJidoTanaoroshiKeisan"
        Me.btnmnuSwJidoTanaoroshiKeisan.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuSwJidoTanaoroshiKeisan.TabIndex = 6
        Me.btnmnuSwJidoTanaoroshiKeisan.Text = "btnmnuSwJidoTanaoroshiKeisan"
        Me.btnmnuSwJidoTanaoroshiKeisan.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuSwNikkeiHyo
        '
        Appearance20.TextHAlignAsString = "Left"
        Me.btnmnuSwNikkeiHyo.Appearance = Appearance20
        Me.btnmnuSwNikkeiHyo.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuSwNikkeiHyo.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuSwNikkeiHyo.ExecuteEnterClick = False
        Me.btnmnuSwNikkeiHyo.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuSwNikkeiHyo.Location = New System.Drawing.Point(8, 200)
        Me.btnmnuSwNikkeiHyo.MenuID = "mnuSwNikkeiHyo"
        Me.btnmnuSwNikkeiHyo.MenuNumber = "37"
        Me.btnmnuSwNikkeiHyo.Name = "btnmnuSwNikkeiHyo"
        Me.btnmnuSwNikkeiHyo.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuSwNikkeiHyo.TabIndex = 5
        Me.btnmnuSwNikkeiHyo.Text = "btnmnuSwNikkeiHyo"
        Me.btnmnuSwNikkeiHyo.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblShiwake
        '
        Appearance21.ImageBackground = CType(resources.GetObject("Appearance21.ImageBackground"), System.Drawing.Image)
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblShiwake.Appearance = Appearance21
        Me.lblShiwake.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiwake.Location = New System.Drawing.Point(0, 2)
        Me.lblShiwake.Name = "lblShiwake"
        Me.lblShiwake.Size = New System.Drawing.Size(280, 38)
        Me.lblShiwake.TabIndex = 0
        Me.lblShiwake.Text = "仕訳入力・チェック処理"
        '
        'btnmnuSwFurikaeDenpyoOutput
        '
        Appearance22.TextHAlignAsString = "Left"
        Me.btnmnuSwFurikaeDenpyoOutput.Appearance = Appearance22
        Me.btnmnuSwFurikaeDenpyoOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuSwFurikaeDenpyoOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuSwFurikaeDenpyoOutput.ExecuteEnterClick = False
        Me.btnmnuSwFurikaeDenpyoOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuSwFurikaeDenpyoOutput.Location = New System.Drawing.Point(8, 174)
        Me.btnmnuSwFurikaeDenpyoOutput.MenuID = "mnuSwFurikaeDenpyoOutput"
        Me.btnmnuSwFurikaeDenpyoOutput.MenuNumber = "36"
        Me.btnmnuSwFurikaeDenpyoOutput.Name = "btnmnuSwFurikaeDenpyoOutput"
        Me.btnmnuSwFurikaeDenpyoOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuSwFurikaeDenpyoOutput.TabIndex = 4
        Me.btnmnuSwFurikaeDenpyoOutput.Text = "btnmnuSwFurikaeDenpyoOutput"
        Me.btnmnuSwFurikaeDenpyoOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuSwCheckListOutput
        '
        Appearance23.TextHAlignAsString = "Left"
        Me.btnmnuSwCheckListOutput.Appearance = Appearance23
        Me.btnmnuSwCheckListOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuSwCheckListOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuSwCheckListOutput.ExecuteEnterClick = False
        Me.btnmnuSwCheckListOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuSwCheckListOutput.Location = New System.Drawing.Point(8, 148)
        Me.btnmnuSwCheckListOutput.MenuID = "mnuSwCheckListOutput"
        Me.btnmnuSwCheckListOutput.MenuNumber = "35"
        Me.btnmnuSwCheckListOutput.Name = "btnmnuSwCheckListOutput"
        Me.btnmnuSwCheckListOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuSwCheckListOutput.TabIndex = 3
        Me.btnmnuSwCheckListOutput.Text = "btnmnuSwCheckListOutput"
        Me.btnmnuSwCheckListOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuSwVerify
        '
        Appearance24.TextHAlignAsString = "Left"
        Me.btnmnuSwVerify.Appearance = Appearance24
        Me.btnmnuSwVerify.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuSwVerify.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuSwVerify.ExecuteEnterClick = False
        Me.btnmnuSwVerify.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuSwVerify.Location = New System.Drawing.Point(8, 122)
        Me.btnmnuSwVerify.MenuID = "mnuSwVerify"
        Me.btnmnuSwVerify.MenuNumber = "34"
        Me.btnmnuSwVerify.Name = "btnmnuSwVerify"
        Me.btnmnuSwVerify.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuSwVerify.TabIndex = 2
        Me.btnmnuSwVerify.Text = "btnmnuSwVerify"
        Me.btnmnuSwVerify.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuSwBunsanHanneiShori
        '
        Appearance25.TextHAlignAsString = "Left"
        Me.btnmnuSwBunsanHanneiShori.Appearance = Appearance25
        Me.btnmnuSwBunsanHanneiShori.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuSwBunsanHanneiShori.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuSwBunsanHanneiShori.ExecuteEnterClick = False
        Me.btnmnuSwBunsanHanneiShori.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuSwBunsanHanneiShori.Location = New System.Drawing.Point(8, 252)
        Me.btnmnuSwBunsanHanneiShori.MenuID = "mnuSwBunsanHanneiShori"
        Me.btnmnuSwBunsanHanneiShori.MenuNumber = "39"
        Me.btnmnuSwBunsanHanneiShori.Name = "btnmnuSwBunsanHanneiShori"
        Me.btnmnuSwBunsanHanneiShori.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuSwBunsanHanneiShori.TabIndex = 7
        Me.btnmnuSwBunsanHanneiShori.Text = "btnmnuSwBunsanHanneiShori"
        Me.btnmnuSwBunsanHanneiShori.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuSwShiwakeInput
        '
        Appearance26.TextHAlignAsString = "Left"
        Me.btnmnuSwShiwakeInput.Appearance = Appearance26
        Me.btnmnuSwShiwakeInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuSwShiwakeInput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuSwShiwakeInput.ExecuteEnterClick = False
        Me.btnmnuSwShiwakeInput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuSwShiwakeInput.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuSwShiwakeInput.MenuID = "mnuSwShiwakeInput"
        Me.btnmnuSwShiwakeInput.MenuNumber = "31"
        Me.btnmnuSwShiwakeInput.Name = "btnmnuSwShiwakeInput"
        Me.btnmnuSwShiwakeInput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuSwShiwakeInput.TabIndex = 1
        Me.btnmnuSwShiwakeInput.Text = "btnmnuSwShiwakeInput"
        Me.btnmnuSwShiwakeInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'gpbKankyoSettei
        '
        Appearance27.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbKankyoSettei.ContentAreaAppearance = Appearance27
        Me.gpbKankyoSettei.Controls.Add(Me.btnmnuCmmMachineSetting)
        Me.gpbKankyoSettei.Controls.Add(Me.lblKankyoSettei)
        Appearance28.ForeColor = System.Drawing.Color.Blue
        Me.gpbKankyoSettei.HeaderAppearance = Appearance28
        Me.gpbKankyoSettei.Location = New System.Drawing.Point(8, 364)
        Me.gpbKankyoSettei.Name = "gpbKankyoSettei"
        Me.gpbKankyoSettei.Size = New System.Drawing.Size(280, 78)
        Me.gpbKankyoSettei.TabIndex = 2
        '
        'btnmnuCmmMachineSetting
        '
        Appearance29.TextHAlignAsString = "Left"
        Me.btnmnuCmmMachineSetting.Appearance = Appearance29
        Me.btnmnuCmmMachineSetting.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuCmmMachineSetting.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuCmmMachineSetting.ExecuteEnterClick = False
        Me.btnmnuCmmMachineSetting.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuCmmMachineSetting.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuCmmMachineSetting.MenuID = "mnuCmmMachineSetting"
        Me.btnmnuCmmMachineSetting.MenuNumber = "41"
        Me.btnmnuCmmMachineSetting.Name = "btnmnuCmmMachineSetting"
        Me.btnmnuCmmMachineSetting.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuCmmMachineSetting.TabIndex = 1
        Me.btnmnuCmmMachineSetting.Text = "btnmnuCmmMachineSetting"
        Me.btnmnuCmmMachineSetting.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblKankyoSettei
        '
        Appearance30.ImageBackground = CType(resources.GetObject("Appearance30.ImageBackground"), System.Drawing.Image)
        Appearance30.TextHAlignAsString = "Center"
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblKankyoSettei.Appearance = Appearance30
        Me.lblKankyoSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKankyoSettei.Location = New System.Drawing.Point(0, 2)
        Me.lblKankyoSettei.Name = "lblKankyoSettei"
        Me.lblKankyoSettei.Size = New System.Drawing.Size(280, 38)
        Me.lblKankyoSettei.TabIndex = 0
        Me.lblKankyoSettei.Text = "環境設定"
        '
        'btnmnuSwShiwakeOverlapCheck
        '
        Appearance31.TextHAlignAsString = "Left"
        Me.btnmnuSwShiwakeOverlapCheck.Appearance = Appearance31
        Me.btnmnuSwShiwakeOverlapCheck.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuSwShiwakeOverlapCheck.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuSwShiwakeOverlapCheck.ExecuteEnterClick = False
        Me.btnmnuSwShiwakeOverlapCheck.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuSwShiwakeOverlapCheck.Location = New System.Drawing.Point(8, 278)
        Me.btnmnuSwShiwakeOverlapCheck.MenuID = "mnuSwShiwakeOverlapCheck"
        Me.btnmnuSwShiwakeOverlapCheck.MenuNumber = "40"
        Me.btnmnuSwShiwakeOverlapCheck.Name = "btnmnuSwShiwakeOverlapCheck"
        Me.btnmnuSwShiwakeOverlapCheck.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuSwShiwakeOverlapCheck.TabIndex = 8
        Me.btnmnuSwShiwakeOverlapCheck.Text = "btnmnuSwShiwakeOverlapCheck"
        Me.btnmnuSwShiwakeOverlapCheck.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'ZaiFwMenuPageShiwakeInputGetsuji
        '
        Me.Controls.Add(Me.gpbKankyoSettei)
        Me.Controls.Add(Me.gpbTsuki)
        Me.Controls.Add(Me.gpbShiwake)
        Me.Name = "ZaiFwMenuPageShiwakeInputGetsuji"
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbShiwake, 0)
        Me.Controls.SetChildIndex(Me.gpbTsuki, 0)
        Me.Controls.SetChildIndex(Me.gpbKankyoSettei, 0)
        CType(Me.gpbTsuki, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbTsuki.ResumeLayout(False)
        CType(Me.gpbShiwake, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShiwake.ResumeLayout(False)
        CType(Me.gpbKankyoSettei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKankyoSettei.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gpbTsuki As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblTsuki As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents gpbShiwake As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblShiwake As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents btnmnuSwFurikaeDenpyoOutput As ZaiFwMenuButton
    Friend WithEvents btnmnuSwCheckListOutput As ZaiFwMenuButton
    Friend WithEvents btnmnuSwVerify As ZaiFwMenuButton
    Friend WithEvents btnmnuGtRengetsuSonnekiOutput As ZaiFwMenuButton
    Friend WithEvents btnmnuGtRengetsuTaishakuOutput As ZaiFwMenuButton
    Friend WithEvents btnmnuGtYoyakuRenzokuOutput As ZaiFwMenuButton
    Friend WithEvents btnmnuGtSeisanhyoOutput As ZaiFwMenuButton
    Friend WithEvents btnmnuGtNikiHikakuShisanhyoOutput As ZaiFwMenuButton
    Friend WithEvents btnmnuGtShisanhyoOutput As ZaiFwMenuButton
    Friend WithEvents btnmnuGtHojoMotochoOutput As ZaiFwMenuButton
    Friend WithEvents btnmnuGtMotochoOutput As ZaiFwMenuButton
    Friend WithEvents btnmnuGtShiwakeNikkichoOutput As ZaiFwMenuButton
    Friend WithEvents btnmnuSwShiwakeInput As ZaiFwMenuButton
    Friend WithEvents gpbKankyoSettei As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKankyoSettei As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents btnmnuGtNenIkkatsuFurikaeKeisan As ZaiFwMenuButton
    Friend WithEvents btnmnuSwNikkeiHyo As ZaiFwMenuButton
    Friend WithEvents btnmnuSwJidoTanaoroshiKeisan As ZaiFwMenuButton
    Friend WithEvents btnmnuSwBunsanHanneiShori As ZaiFwMenuButton
    Friend WithEvents btnmnuCmmMachineSetting As ZaiFwMenuButton
    Friend WithEvents btnmnuGtNikiHikakuSonnekiOutput As ZaiFwMenuButton
    Friend WithEvents btnmnuGtNikiHikakuTaishakuOutput As ZaiFwMenuButton
    Friend WithEvents btnmnuSwShiwakeOverlapCheck As ZaiFwMenuButton
    Friend WithEvents btnmnuGtSuitochoOutput As ZaiFwMenuButton
End Class
