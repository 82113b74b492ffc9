<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("13.1.0")> _
Partial Class ZaiFwMenuPageKeieiBunseki
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuPageBase

    'Form は Dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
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
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiFwMenuPageKeieiBunseki))
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.gpbGraph = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.btnmnuKb2GokiUriageRiekiKankei = New ZaiFwMenuButton(Me.components)
        Me.btnmnuKb2SankiTsukibetsu = New ZaiFwMenuButton(Me.components)
        Me.btnmnuKb2ZChart = New ZaiFwMenuButton(Me.components)
        Me.btnmnuKb2SankiHikakuPlKosei = New ZaiFwMenuButton(Me.components)
        Me.btnmnuKb2SankiHikakuBsKosei = New ZaiFwMenuButton(Me.components)
        Me.btnmnuKb2BsPlKosei = New ZaiFwMenuButton(Me.components)
        Me.btnmnuKb2GyosekiSuii = New ZaiFwMenuButton(Me.components)
        Me.btnmnuKb2HikakuSonnekiBunkiten = New ZaiFwMenuButton(Me.components)
        Me.lblGraph = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.gpbKeieiInfo = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.btnmnuKbShikinguriInput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuKbKoteihiHiritsuInput = New ZaiFwMenuButton(Me.components)
        Me.lblKeieiInfo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.gpbKeieiOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.lblKeieiOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.btnmnuKbKeieiBunsekiOutput = New ZaiFwMenuButton(Me.components)
        Me.gpbKeieiShindan = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.btnmnuKbKeieiJikoShindan = New ZaiFwMenuButton(Me.components)
        Me.lblKeieiShindan = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.btnmnuKbKessanKomokuOutput = New ZaiFwMenuButton(Me.components)
        Me.gpbMapKeiei = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.btnmnuKbMapKeiei3DataChushutsu = New ZaiFwMenuButton(Me.components)
        Me.lblMapKeiei = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.btnmnuKbLocalBenchmark = New ZaiFwMenuButton(Me.components)
        CType(Me.gpbGraph, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbGraph.SuspendLayout()
        CType(Me.gpbKeieiInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKeieiInfo.SuspendLayout()
        CType(Me.gpbKeieiOutput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKeieiOutput.SuspendLayout()
        CType(Me.gpbKeieiShindan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKeieiShindan.SuspendLayout()
        CType(Me.gpbMapKeiei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbMapKeiei.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "経営分析資料出力処理"
        '
        'gpbGraph
        '
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbGraph.ContentAreaAppearance = Appearance1
        Me.gpbGraph.Controls.Add(Me.btnmnuKb2GokiUriageRiekiKankei)
        Me.gpbGraph.Controls.Add(Me.btnmnuKb2SankiTsukibetsu)
        Me.gpbGraph.Controls.Add(Me.btnmnuKb2ZChart)
        Me.gpbGraph.Controls.Add(Me.btnmnuKb2SankiHikakuPlKosei)
        Me.gpbGraph.Controls.Add(Me.btnmnuKb2SankiHikakuBsKosei)
        Me.gpbGraph.Controls.Add(Me.btnmnuKb2BsPlKosei)
        Me.gpbGraph.Controls.Add(Me.btnmnuKb2GyosekiSuii)
        Me.gpbGraph.Controls.Add(Me.btnmnuKb2HikakuSonnekiBunkiten)
        Me.gpbGraph.Controls.Add(Me.lblGraph)
        Appearance11.ForeColor = System.Drawing.Color.Blue
        Me.gpbGraph.HeaderAppearance = Appearance11
        Me.gpbGraph.Location = New System.Drawing.Point(304, 52)
        Me.gpbGraph.Name = "gpbGraph"
        Me.gpbGraph.Size = New System.Drawing.Size(280, 260)
        Me.gpbGraph.TabIndex = 4
        '
        'btnmnuKb2GokiUriageRiekiKankei
        '
        Appearance2.TextHAlignAsString = "Left"
        Me.btnmnuKb2GokiUriageRiekiKankei.Appearance = Appearance2
        Me.btnmnuKb2GokiUriageRiekiKankei.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKb2GokiUriageRiekiKankei.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuKb2GokiUriageRiekiKankei.ExecuteEnterClick = False
        Me.btnmnuKb2GokiUriageRiekiKankei.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKb2GokiUriageRiekiKankei.Location = New System.Drawing.Point(8, 226)
        Me.btnmnuKb2GokiUriageRiekiKankei.MenuID = "mnuKb2GokiUriageRiekiKankei"
        Me.btnmnuKb2GokiUriageRiekiKankei.MenuNumber = "58"
        Me.btnmnuKb2GokiUriageRiekiKankei.Name = "btnmnuKb2GokiUriageRiekiKankei"
        Me.btnmnuKb2GokiUriageRiekiKankei.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKb2GokiUriageRiekiKankei.TabIndex = 8
        Me.btnmnuKb2GokiUriageRiekiKankei.Text = "btnmnuKb2GokiUriageRiekiKankei"
        Me.btnmnuKb2GokiUriageRiekiKankei.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuKb2SankiTsukibetsu
        '
        Appearance3.TextHAlignAsString = "Left"
        Me.btnmnuKb2SankiTsukibetsu.Appearance = Appearance3
        Me.btnmnuKb2SankiTsukibetsu.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKb2SankiTsukibetsu.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuKb2SankiTsukibetsu.ExecuteEnterClick = False
        Me.btnmnuKb2SankiTsukibetsu.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKb2SankiTsukibetsu.Location = New System.Drawing.Point(8, 200)
        Me.btnmnuKb2SankiTsukibetsu.MenuID = "mnuKb2SankiTsukibetsu"
        Me.btnmnuKb2SankiTsukibetsu.MenuNumber = "57"
        Me.btnmnuKb2SankiTsukibetsu.Name = "btnmnuKb2SankiTsukibetsu"
        Me.btnmnuKb2SankiTsukibetsu.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKb2SankiTsukibetsu.TabIndex = 7
        Me.btnmnuKb2SankiTsukibetsu.Text = "btnmnuKb2SankiTsukibetsu"
        Me.btnmnuKb2SankiTsukibetsu.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuKb2ZChart
        '
        Appearance4.TextHAlignAsString = "Left"
        Me.btnmnuKb2ZChart.Appearance = Appearance4
        Me.btnmnuKb2ZChart.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKb2ZChart.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuKb2ZChart.ExecuteEnterClick = False
        Me.btnmnuKb2ZChart.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKb2ZChart.Location = New System.Drawing.Point(8, 174)
        Me.btnmnuKb2ZChart.MenuID = "mnuKb2ZChart"
        Me.btnmnuKb2ZChart.MenuNumber = "56"
        Me.btnmnuKb2ZChart.Name = "btnmnuKb2ZChart"
        Me.btnmnuKb2ZChart.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKb2ZChart.TabIndex = 6
        Me.btnmnuKb2ZChart.Text = "btnmnuKb2ZChart"
        Me.btnmnuKb2ZChart.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuKb2SankiHikakuPlKosei
        '
        Appearance5.TextHAlignAsString = "Left"
        Me.btnmnuKb2SankiHikakuPlKosei.Appearance = Appearance5
        Me.btnmnuKb2SankiHikakuPlKosei.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKb2SankiHikakuPlKosei.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuKb2SankiHikakuPlKosei.ExecuteEnterClick = False
        Me.btnmnuKb2SankiHikakuPlKosei.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKb2SankiHikakuPlKosei.Location = New System.Drawing.Point(8, 148)
        Me.btnmnuKb2SankiHikakuPlKosei.MenuID = "mnuKb2SankiHikakuPlKosei"
        Me.btnmnuKb2SankiHikakuPlKosei.MenuNumber = "55"
        Me.btnmnuKb2SankiHikakuPlKosei.Name = "btnmnuKb2SankiHikakuPlKosei"
        Me.btnmnuKb2SankiHikakuPlKosei.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKb2SankiHikakuPlKosei.TabIndex = 5
        Me.btnmnuKb2SankiHikakuPlKosei.Text = "btnmnuKb2SankiHikakuPlKosei"
        Me.btnmnuKb2SankiHikakuPlKosei.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuKb2SankiHikakuBsKosei
        '
        Appearance6.TextHAlignAsString = "Left"
        Me.btnmnuKb2SankiHikakuBsKosei.Appearance = Appearance6
        Me.btnmnuKb2SankiHikakuBsKosei.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKb2SankiHikakuBsKosei.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuKb2SankiHikakuBsKosei.ExecuteEnterClick = False
        Me.btnmnuKb2SankiHikakuBsKosei.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKb2SankiHikakuBsKosei.Location = New System.Drawing.Point(8, 122)
        Me.btnmnuKb2SankiHikakuBsKosei.MenuID = "mnuKb2SankiHikakuBsKosei"
        Me.btnmnuKb2SankiHikakuBsKosei.MenuNumber = "54"
        Me.btnmnuKb2SankiHikakuBsKosei.Name = "btnmnuKb2SankiHikakuBsKosei"
        Me.btnmnuKb2SankiHikakuBsKosei.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKb2SankiHikakuBsKosei.TabIndex = 4
        Me.btnmnuKb2SankiHikakuBsKosei.Text = "btnmnuKb2SankiHikakuBsKosei"
        Me.btnmnuKb2SankiHikakuBsKosei.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuKb2BsPlKosei
        '
        Appearance7.TextHAlignAsString = "Left"
        Me.btnmnuKb2BsPlKosei.Appearance = Appearance7
        Me.btnmnuKb2BsPlKosei.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKb2BsPlKosei.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuKb2BsPlKosei.ExecuteEnterClick = False
        Me.btnmnuKb2BsPlKosei.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKb2BsPlKosei.Location = New System.Drawing.Point(8, 96)
        Me.btnmnuKb2BsPlKosei.MenuID = "mnuKb2BsPlKosei"
        Me.btnmnuKb2BsPlKosei.MenuNumber = "53"
        Me.btnmnuKb2BsPlKosei.Name = "btnmnuKb2BsPlKosei"
        Me.btnmnuKb2BsPlKosei.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKb2BsPlKosei.TabIndex = 3
        Me.btnmnuKb2BsPlKosei.Text = "btnmnuKb2BsPlKosei"
        Me.btnmnuKb2BsPlKosei.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuKb2GyosekiSuii
        '
        Appearance8.TextHAlignAsString = "Left"
        Me.btnmnuKb2GyosekiSuii.Appearance = Appearance8
        Me.btnmnuKb2GyosekiSuii.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKb2GyosekiSuii.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuKb2GyosekiSuii.ExecuteEnterClick = False
        Me.btnmnuKb2GyosekiSuii.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKb2GyosekiSuii.Location = New System.Drawing.Point(8, 70)
        Me.btnmnuKb2GyosekiSuii.MenuID = "mnuKb2GyosekiSuii"
        Me.btnmnuKb2GyosekiSuii.MenuNumber = "52"
        Me.btnmnuKb2GyosekiSuii.Name = "btnmnuKb2GyosekiSuii"
        Me.btnmnuKb2GyosekiSuii.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKb2GyosekiSuii.TabIndex = 2
        Me.btnmnuKb2GyosekiSuii.Text = "btnmnuKb2GyosekiSuii"
        Me.btnmnuKb2GyosekiSuii.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuKb2HikakuSonnekiBunkiten
        '
        Appearance9.TextHAlignAsString = "Left"
        Me.btnmnuKb2HikakuSonnekiBunkiten.Appearance = Appearance9
        Me.btnmnuKb2HikakuSonnekiBunkiten.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKb2HikakuSonnekiBunkiten.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuKb2HikakuSonnekiBunkiten.ExecuteEnterClick = False
        Me.btnmnuKb2HikakuSonnekiBunkiten.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKb2HikakuSonnekiBunkiten.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuKb2HikakuSonnekiBunkiten.MenuID = "mnuKb2HikakuSonnekiBunkiten"
        Me.btnmnuKb2HikakuSonnekiBunkiten.MenuNumber = "51"
        Me.btnmnuKb2HikakuSonnekiBunkiten.Name = "btnmnuKb2HikakuSonnekiBunkiten"
        Me.btnmnuKb2HikakuSonnekiBunkiten.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKb2HikakuSonnekiBunkiten.TabIndex = 1
        Me.btnmnuKb2HikakuSonnekiBunkiten.Text = "btnmnuKb2HikakuSonnekiBunkiten"
        Me.btnmnuKb2HikakuSonnekiBunkiten.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblGraph
        '
        Appearance10.ImageBackground = CType(resources.GetObject("Appearance10.ImageBackground"), System.Drawing.Image)
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblGraph.Appearance = Appearance10
        Me.lblGraph.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGraph.Location = New System.Drawing.Point(0, 2)
        Me.lblGraph.Name = "lblGraph"
        Me.lblGraph.Size = New System.Drawing.Size(280, 38)
        Me.lblGraph.TabIndex = 0
        Me.lblGraph.Text = "グラフ資料作成・出力"
        '
        'gpbKeieiInfo
        '
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbKeieiInfo.ContentAreaAppearance = Appearance12
        Me.gpbKeieiInfo.Controls.Add(Me.btnmnuKbShikinguriInput)
        Me.gpbKeieiInfo.Controls.Add(Me.btnmnuKbKoteihiHiritsuInput)
        Me.gpbKeieiInfo.Controls.Add(Me.lblKeieiInfo)
        Appearance16.ForeColor = System.Drawing.Color.Blue
        Me.gpbKeieiInfo.HeaderAppearance = Appearance16
        Me.gpbKeieiInfo.Location = New System.Drawing.Point(8, 52)
        Me.gpbKeieiInfo.Name = "gpbKeieiInfo"
        Me.gpbKeieiInfo.Size = New System.Drawing.Size(280, 104)
        Me.gpbKeieiInfo.TabIndex = 1
        '
        'btnmnuKbShikinguriInput
        '
        Appearance13.TextHAlignAsString = "Left"
        Me.btnmnuKbShikinguriInput.Appearance = Appearance13
        Me.btnmnuKbShikinguriInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKbShikinguriInput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuKbShikinguriInput.ExecuteEnterClick = False
        Me.btnmnuKbShikinguriInput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKbShikinguriInput.Location = New System.Drawing.Point(8, 70)
        Me.btnmnuKbShikinguriInput.MenuID = "mnuKbShikinguriInput"
        Me.btnmnuKbShikinguriInput.MenuNumber = "32"
        Me.btnmnuKbShikinguriInput.Name = "btnmnuKbShikinguriInput"
        Me.btnmnuKbShikinguriInput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKbShikinguriInput.TabIndex = 2
        Me.btnmnuKbShikinguriInput.Text = "btnmnuKbShikinguriInput"
        Me.btnmnuKbShikinguriInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuKbKoteihiHiritsuInput
        '
        Appearance14.TextHAlignAsString = "Left"
        Me.btnmnuKbKoteihiHiritsuInput.Appearance = Appearance14
        Me.btnmnuKbKoteihiHiritsuInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKbKoteihiHiritsuInput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuKbKoteihiHiritsuInput.ExecuteEnterClick = False
        Me.btnmnuKbKoteihiHiritsuInput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKbKoteihiHiritsuInput.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuKbKoteihiHiritsuInput.MenuID = "mnuKbKoteihiHiritsuInput"
        Me.btnmnuKbKoteihiHiritsuInput.MenuNumber = "31"
        Me.btnmnuKbKoteihiHiritsuInput.Name = "btnmnuKbKoteihiHiritsuInput"
        Me.btnmnuKbKoteihiHiritsuInput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKbKoteihiHiritsuInput.TabIndex = 1
        Me.btnmnuKbKoteihiHiritsuInput.Text = "btnmnuKbKoteihiHiritsuInput"
        Me.btnmnuKbKoteihiHiritsuInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblKeieiInfo
        '
        Appearance15.ImageBackground = CType(resources.GetObject("Appearance15.ImageBackground"), System.Drawing.Image)
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblKeieiInfo.Appearance = Appearance15
        Me.lblKeieiInfo.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeieiInfo.Location = New System.Drawing.Point(0, 2)
        Me.lblKeieiInfo.Name = "lblKeieiInfo"
        Me.lblKeieiInfo.Size = New System.Drawing.Size(280, 38)
        Me.lblKeieiInfo.TabIndex = 0
        Me.lblKeieiInfo.Text = "経営分析情報"
        '
        'gpbKeieiOutput
        '
        Appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbKeieiOutput.ContentAreaAppearance = Appearance17
        Me.gpbKeieiOutput.Controls.Add(Me.lblKeieiOutput)
        Me.gpbKeieiOutput.Controls.Add(Me.btnmnuKbKeieiBunsekiOutput)
        Appearance20.ForeColor = System.Drawing.Color.Blue
        Me.gpbKeieiOutput.HeaderAppearance = Appearance20
        Me.gpbKeieiOutput.Location = New System.Drawing.Point(8, 181)
        Me.gpbKeieiOutput.Name = "gpbKeieiOutput"
        Me.gpbKeieiOutput.Size = New System.Drawing.Size(280, 78)
        Me.gpbKeieiOutput.TabIndex = 2
        '
        'lblKeieiOutput
        '
        Appearance18.ImageBackground = CType(resources.GetObject("Appearance18.ImageBackground"), System.Drawing.Image)
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblKeieiOutput.Appearance = Appearance18
        Me.lblKeieiOutput.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeieiOutput.Location = New System.Drawing.Point(0, 2)
        Me.lblKeieiOutput.Name = "lblKeieiOutput"
        Me.lblKeieiOutput.Size = New System.Drawing.Size(280, 38)
        Me.lblKeieiOutput.TabIndex = 0
        Me.lblKeieiOutput.Text = "経営分析資料出力"
        '
        'btnmnuKbKeieiBunsekiOutput
        '
        Appearance19.TextHAlignAsString = "Left"
        Me.btnmnuKbKeieiBunsekiOutput.Appearance = Appearance19
        Me.btnmnuKbKeieiBunsekiOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKbKeieiBunsekiOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuKbKeieiBunsekiOutput.ExecuteEnterClick = False
        Me.btnmnuKbKeieiBunsekiOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKbKeieiBunsekiOutput.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuKbKeieiBunsekiOutput.MenuID = "mnuKbKeieiBunsekiOutput"
        Me.btnmnuKbKeieiBunsekiOutput.MenuNumber = "41"
        Me.btnmnuKbKeieiBunsekiOutput.Name = "btnmnuKbKeieiBunsekiOutput"
        Me.btnmnuKbKeieiBunsekiOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKbKeieiBunsekiOutput.TabIndex = 1
        Me.btnmnuKbKeieiBunsekiOutput.Text = "btnmnuKbKeieiBunsekiOutput"
        Me.btnmnuKbKeieiBunsekiOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'gpbKeieiShindan
        '
        Appearance21.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbKeieiShindan.ContentAreaAppearance = Appearance21
        Me.gpbKeieiShindan.Controls.Add(Me.btnmnuKbLocalBenchmark)
        Me.gpbKeieiShindan.Controls.Add(Me.btnmnuKbKeieiJikoShindan)
        Me.gpbKeieiShindan.Controls.Add(Me.lblKeieiShindan)
        Me.gpbKeieiShindan.Controls.Add(Me.btnmnuKbKessanKomokuOutput)
        Appearance26.ForeColor = System.Drawing.Color.Blue
        Me.gpbKeieiShindan.HeaderAppearance = Appearance26
        Me.gpbKeieiShindan.Location = New System.Drawing.Point(8, 284)
        Me.gpbKeieiShindan.Name = "gpbKeieiShindan"
        Me.gpbKeieiShindan.Size = New System.Drawing.Size(280, 156)
        Me.gpbKeieiShindan.TabIndex = 3
        '
        'btnmnuKbKeieiJikoShindan
        '
        Appearance23.TextHAlignAsString = "Left"
        Me.btnmnuKbKeieiJikoShindan.Appearance = Appearance23
        Me.btnmnuKbKeieiJikoShindan.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKbKeieiJikoShindan.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuKbKeieiJikoShindan.ExecuteEnterClick = False
        Me.btnmnuKbKeieiJikoShindan.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKbKeieiJikoShindan.Location = New System.Drawing.Point(8, 70)
        Me.btnmnuKbKeieiJikoShindan.MenuID = "mnuKbKeieiJikoShindan"
        Me.btnmnuKbKeieiJikoShindan.MenuNumber = "43"
        Me.btnmnuKbKeieiJikoShindan.Name = "btnmnuKbKeieiJikoShindan"
        Me.btnmnuKbKeieiJikoShindan.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKbKeieiJikoShindan.TabIndex = 2
        Me.btnmnuKbKeieiJikoShindan.Text = "btnmnuKbKeieiJikoShindan"
        Me.btnmnuKbKeieiJikoShindan.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblKeieiShindan
        '
        Appearance24.ImageBackground = CType(resources.GetObject("Appearance24.ImageBackground"), System.Drawing.Image)
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblKeieiShindan.Appearance = Appearance24
        Me.lblKeieiShindan.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeieiShindan.Location = New System.Drawing.Point(0, 2)
        Me.lblKeieiShindan.Name = "lblKeieiShindan"
        Me.lblKeieiShindan.Size = New System.Drawing.Size(280, 38)
        Me.lblKeieiShindan.TabIndex = 0
        Me.lblKeieiShindan.Text = "経営診断"
        '
        'btnmnuKbKessanKomokuOutput
        '
        Appearance25.TextHAlignAsString = "Left"
        Me.btnmnuKbKessanKomokuOutput.Appearance = Appearance25
        Me.btnmnuKbKessanKomokuOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKbKessanKomokuOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuKbKessanKomokuOutput.ExecuteEnterClick = False
        Me.btnmnuKbKessanKomokuOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKbKessanKomokuOutput.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuKbKessanKomokuOutput.MenuID = "mnuKbKessanKomokuOutput"
        Me.btnmnuKbKessanKomokuOutput.MenuNumber = "42"
        Me.btnmnuKbKessanKomokuOutput.Name = "btnmnuKbKessanKomokuOutput"
        Me.btnmnuKbKessanKomokuOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKbKessanKomokuOutput.TabIndex = 1
        Me.btnmnuKbKessanKomokuOutput.Text = "btnmnuKbKessanKomokuOutput"
        Me.btnmnuKbKessanKomokuOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'gpbMapKeiei
        '
        Appearance27.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbMapKeiei.ContentAreaAppearance = Appearance27
        Me.gpbMapKeiei.Controls.Add(Me.btnmnuKbMapKeiei3DataChushutsu)
        Me.gpbMapKeiei.Controls.Add(Me.lblMapKeiei)
        Appearance30.ForeColor = System.Drawing.Color.Blue
        Me.gpbMapKeiei.HeaderAppearance = Appearance30
        Me.gpbMapKeiei.Location = New System.Drawing.Point(304, 324)
        Me.gpbMapKeiei.Name = "gpbMapKeiei"
        Me.gpbMapKeiei.Size = New System.Drawing.Size(280, 78)
        Me.gpbMapKeiei.TabIndex = 5
        '
        'btnmnuKbMapKeiei3DataChushutsu
        '
        Appearance28.TextHAlignAsString = "Left"
        Me.btnmnuKbMapKeiei3DataChushutsu.Appearance = Appearance28
        Me.btnmnuKbMapKeiei3DataChushutsu.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKbMapKeiei3DataChushutsu.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuKbMapKeiei3DataChushutsu.ExecuteEnterClick = False
        Me.btnmnuKbMapKeiei3DataChushutsu.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKbMapKeiei3DataChushutsu.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuKbMapKeiei3DataChushutsu.MenuID = "mnuKbMapKeiei3DataChushutsu"
        Me.btnmnuKbMapKeiei3DataChushutsu.MenuNumber = "71"
        Me.btnmnuKbMapKeiei3DataChushutsu.Name = "btnmnuKbMapKeiei3DataChushutsu"
        Me.btnmnuKbMapKeiei3DataChushutsu.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKbMapKeiei3DataChushutsu.TabIndex = 1
        Me.btnmnuKbMapKeiei3DataChushutsu.Text = "btnmnuKbMapKeiei3DataChushutsu"
        Me.btnmnuKbMapKeiei3DataChushutsu.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblMapKeiei
        '
        Appearance29.ImageBackground = CType(resources.GetObject("Appearance29.ImageBackground"), System.Drawing.Image)
        Appearance29.TextHAlignAsString = "Center"
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblMapKeiei.Appearance = Appearance29
        Me.lblMapKeiei.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMapKeiei.Location = New System.Drawing.Point(0, 2)
        Me.lblMapKeiei.Name = "lblMapKeiei"
        Me.lblMapKeiei.Size = New System.Drawing.Size(280, 38)
        Me.lblMapKeiei.TabIndex = 0
        Me.lblMapKeiei.Text = "ＭＡＰ経営用データ出力"
        '
        'btnmnuKbLocalBenchmark
        '
        Appearance22.TextHAlignAsString = "Left"
        Me.btnmnuKbLocalBenchmark.Appearance = Appearance22
        Me.btnmnuKbLocalBenchmark.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKbLocalBenchmark.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuKbLocalBenchmark.ExecuteEnterClick = False
        Me.btnmnuKbLocalBenchmark.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKbLocalBenchmark.Location = New System.Drawing.Point(8, 122)
        Me.btnmnuKbLocalBenchmark.MenuID = "mnuKbLocalBenchmark"
        Me.btnmnuKbLocalBenchmark.MenuNumber = "45"
        Me.btnmnuKbLocalBenchmark.Name = "btnmnuKbLocalBenchmark"
        Me.btnmnuKbLocalBenchmark.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKbLocalBenchmark.TabIndex = 4
        Me.btnmnuKbLocalBenchmark.Text = "btnmnuKbLocalBenchmark"
        Me.btnmnuKbLocalBenchmark.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'ZaiFwMenuPageKeieiBunseki
        '
        Me.Controls.Add(Me.gpbMapKeiei)
        Me.Controls.Add(Me.gpbGraph)
        Me.Controls.Add(Me.gpbKeieiInfo)
        Me.Controls.Add(Me.gpbKeieiOutput)
        Me.Controls.Add(Me.gpbKeieiShindan)
        Me.Name = "ZaiFwMenuPageKeieiBunseki"
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbKeieiShindan, 0)
        Me.Controls.SetChildIndex(Me.gpbKeieiOutput, 0)
        Me.Controls.SetChildIndex(Me.gpbKeieiInfo, 0)
        Me.Controls.SetChildIndex(Me.gpbGraph, 0)
        Me.Controls.SetChildIndex(Me.gpbMapKeiei, 0)
        CType(Me.gpbGraph, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbGraph.ResumeLayout(False)
        CType(Me.gpbKeieiInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKeieiInfo.ResumeLayout(False)
        CType(Me.gpbKeieiOutput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKeieiOutput.ResumeLayout(False)
        CType(Me.gpbKeieiShindan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKeieiShindan.ResumeLayout(False)
        CType(Me.gpbMapKeiei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbMapKeiei.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gpbGraph As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblGraph As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents gpbKeieiInfo As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKeieiInfo As Framework.UI.JalnorexLabel
    Friend WithEvents gpbKeieiOutput As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKeieiOutput As Framework.UI.JalnorexLabel
    Friend WithEvents gpbKeieiShindan As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKeieiShindan As Framework.UI.JalnorexLabel
    Friend WithEvents btnmnuKbShikinguriInput As ZaiFwMenuButton
    Friend WithEvents btnmnuKbKoteihiHiritsuInput As ZaiFwMenuButton
    Friend WithEvents btnmnuKbKeieiBunsekiOutput As ZaiFwMenuButton
    Friend WithEvents btnmnuKbKessanKomokuOutput As ZaiFwMenuButton
    Friend WithEvents btnmnuKb2HikakuSonnekiBunkiten As ZaiFwMenuButton
    Friend WithEvents btnmnuKb2GyosekiSuii As ZaiFwMenuButton
    Friend WithEvents btnmnuKb2BsPlKosei As ZaiFwMenuButton
    Friend WithEvents btnmnuKb2SankiHikakuBsKosei As ZaiFwMenuButton
    Friend WithEvents btnmnuKb2SankiHikakuPlKosei As ZaiFwMenuButton
    Friend WithEvents btnmnuKb2ZChart As ZaiFwMenuButton
    Friend WithEvents btnmnuKb2SankiTsukibetsu As ZaiFwMenuButton
    Friend WithEvents btnmnuKb2GokiUriageRiekiKankei As ZaiFwMenuButton
    Friend WithEvents btnmnuKbMapKeiei3DataChushutsu As ZaiFwMenuButton
    Friend WithEvents gpbMapKeiei As Framework.UI.JalnorexGroupBox
    Friend WithEvents btnmnuKbKeieiJikoShindan As ZaiFwMenuButton
    Friend WithEvents btnmnuKbLocalBenchmark As ZaiFwMenuButton
    Friend WithEvents lblMapKeiei As Framework.UI.JalnorexLabel
End Class
