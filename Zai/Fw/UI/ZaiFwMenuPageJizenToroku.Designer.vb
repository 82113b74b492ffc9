<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZaiFwMenuPageJizenToroku
    Inherits ZaiFwMenuPageBase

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
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiFwMenuPageJizenToroku))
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
        Me.gpbJizen = New Framework.UI.JalnorexGroupBox()
        Me.btnmnuMsFukaJohoSettei = New ZaiFwMenuButton(Me.components)
        Me.btnmnuMsShiwakeJishoList = New ZaiFwMenuButton(Me.components)
        Me.btnmnuMsColorSettei = New ZaiFwMenuButton(Me.components)
        Me.btnmnuMsBumonJigyoKbnInput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuMsKakuninMarkInput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuMsNenkanYosanInput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuMsZandakaInput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuMsKazeiKubunSortSettei = New ZaiFwMenuButton(Me.components)
        Me.btnmnuMsTekiyoInput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuMsHojoKamokuInput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuMsKanjoKamokuInput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuMsBasicInfoInput = New ZaiFwMenuButton(Me.components)
        Me.lblJizen = New Framework.UI.JalnorexLabel()
        Me.gpbYoyakuInfo = New Framework.UI.JalnorexGroupBox()
        Me.btnmnuMsPrintYoyakuInput = New ZaiFwMenuButton(Me.components)
        Me.lblYoyakuInfo = New Framework.UI.JalnorexLabel()
        Me.gpbOther = New Framework.UI.JalnorexGroupBox()
        Me.lblOther = New Framework.UI.JalnorexLabel()
        Me.btnmnuMsFintechSetting = New ZaiFwMenuButton(Me.components)
        Me.btnmnuFwUserMenuSettei = New ZaiFwMenuButton(Me.components)
        Me.gpbUserSettei = New Framework.UI.JalnorexGroupBox()
        Me.lblUserSettei = New Framework.UI.JalnorexLabel()
        Me.gpbShinkokushoInput = New Framework.UI.JalnorexGroupBox()
        Me.lblShzDataInput = New Framework.UI.JalnorexLabel()
        Me.btnmnuShKentouInput = New ZaiFwMenuButton(Me.components)
        CType(Me.gpbJizen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbJizen.SuspendLayout()
        CType(Me.gpbYoyakuInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbYoyakuInfo.SuspendLayout()
        CType(Me.gpbOther, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbOther.SuspendLayout()
        CType(Me.gpbUserSettei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbUserSettei.SuspendLayout()
        CType(Me.gpbShinkokushoInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShinkokushoInput.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "事前登録処理"
        '
        'gpbJizen
        '
        Appearance1.BackColor = System.Drawing.Color.FromArgb(242, 250, 227)
        Me.gpbJizen.ContentAreaAppearance = Appearance1
        Me.gpbJizen.Controls.Add(Me.btnmnuMsFukaJohoSettei)
        Me.gpbJizen.Controls.Add(Me.btnmnuMsShiwakeJishoList)
        Me.gpbJizen.Controls.Add(Me.btnmnuMsColorSettei)
        Me.gpbJizen.Controls.Add(Me.btnmnuMsBumonJigyoKbnInput)
        Me.gpbJizen.Controls.Add(Me.btnmnuMsKakuninMarkInput)
        Me.gpbJizen.Controls.Add(Me.btnmnuMsNenkanYosanInput)
        Me.gpbJizen.Controls.Add(Me.btnmnuMsZandakaInput)
        Me.gpbJizen.Controls.Add(Me.btnmnuMsKazeiKubunSortSettei)
        Me.gpbJizen.Controls.Add(Me.btnmnuMsTekiyoInput)
        Me.gpbJizen.Controls.Add(Me.btnmnuMsHojoKamokuInput)
        Me.gpbJizen.Controls.Add(Me.btnmnuMsKanjoKamokuInput)
        Me.gpbJizen.Controls.Add(Me.btnmnuMsBasicInfoInput)
        Me.gpbJizen.Controls.Add(Me.lblJizen)
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbJizen.HeaderAppearance = Appearance2
        Me.gpbJizen.Location = New System.Drawing.Point(8, 52)
        Me.gpbJizen.Name = "gpbJizen"
        Me.gpbJizen.Size = New System.Drawing.Size(280, 372)
        Me.gpbJizen.TabIndex = 1
        '
        'btnmnuMsFukaJohoSettei
        '
        Appearance3.TextHAlignAsString = "Left"
        Me.btnmnuMsFukaJohoSettei.Appearance = Appearance3
        Me.btnmnuMsFukaJohoSettei.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuMsFukaJohoSettei.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.btnmnuMsFukaJohoSettei.ExecuteEnterClick = False
        Me.btnmnuMsFukaJohoSettei.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuMsFukaJohoSettei.Location = New System.Drawing.Point(8, 252)
        Me.btnmnuMsFukaJohoSettei.MenuID = "mnuMsFukaJohoSettei"
        Me.btnmnuMsFukaJohoSettei.MenuNumber = "39"
        Me.btnmnuMsFukaJohoSettei.Name = "btnmnuMsFukaJohoSettei"
        Me.btnmnuMsFukaJohoSettei.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuMsFukaJohoSettei.TabIndex = 9
        Me.btnmnuMsFukaJohoSettei.Text = "btnmnuMsFukaJohoSettei"
        Me.btnmnuMsFukaJohoSettei.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuMsShiwakeJishoList
        '
        Appearance4.TextHAlignAsString = "Left"
        Me.btnmnuMsShiwakeJishoList.Appearance = Appearance4
        Me.btnmnuMsShiwakeJishoList.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuMsShiwakeJishoList.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.btnmnuMsShiwakeJishoList.ExecuteEnterClick = False
        Me.btnmnuMsShiwakeJishoList.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuMsShiwakeJishoList.Location = New System.Drawing.Point(8, 174)
        Me.btnmnuMsShiwakeJishoList.MenuID = "mnuMsShiwakeJishoList"
        Me.btnmnuMsShiwakeJishoList.MenuNumber = "36"
        Me.btnmnuMsShiwakeJishoList.Name = "btnmnuMsShiwakeJishoList"
        Me.btnmnuMsShiwakeJishoList.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuMsShiwakeJishoList.TabIndex = 6
        Me.btnmnuMsShiwakeJishoList.Text = "btnmnuMsShiwakeJishoList"
        Me.btnmnuMsShiwakeJishoList.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuMsColorSettei
        '
        Appearance5.TextHAlignAsString = "Left"
        Me.btnmnuMsColorSettei.Appearance = Appearance5
        Me.btnmnuMsColorSettei.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuMsColorSettei.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.btnmnuMsColorSettei.ExecuteEnterClick = False
        Me.btnmnuMsColorSettei.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuMsColorSettei.Location = New System.Drawing.Point(8, 330)
        Me.btnmnuMsColorSettei.MenuID = "mnuMsColorSettei"
        Me.btnmnuMsColorSettei.MenuNumber = "42"
        Me.btnmnuMsColorSettei.Name = "btnmnuMsColorSettei"
        Me.btnmnuMsColorSettei.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuMsColorSettei.TabIndex = 12
        Me.btnmnuMsColorSettei.Text = "btnmnuMsColorSettei"
        Me.btnmnuMsColorSettei.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuMsBumonJigyoKbnInput
        '
        Appearance6.TextHAlignAsString = "Left"
        Me.btnmnuMsBumonJigyoKbnInput.Appearance = Appearance6
        Me.btnmnuMsBumonJigyoKbnInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuMsBumonJigyoKbnInput.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.btnmnuMsBumonJigyoKbnInput.ExecuteEnterClick = False
        Me.btnmnuMsBumonJigyoKbnInput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuMsBumonJigyoKbnInput.Location = New System.Drawing.Point(8, 304)
        Me.btnmnuMsBumonJigyoKbnInput.MenuID = "mnuMsBumonJigyoKbnInput"
        Me.btnmnuMsBumonJigyoKbnInput.MenuNumber = "41"
        Me.btnmnuMsBumonJigyoKbnInput.Name = "btnmnuMsBumonJigyoKbnInput"
        Me.btnmnuMsBumonJigyoKbnInput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuMsBumonJigyoKbnInput.TabIndex = 11
        Me.btnmnuMsBumonJigyoKbnInput.Text = "btnmnuMsBumonJigyoKbnInput"
        Me.btnmnuMsBumonJigyoKbnInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuMsKakuninMarkInput
        '
        Appearance7.TextHAlignAsString = "Left"
        Me.btnmnuMsKakuninMarkInput.Appearance = Appearance7
        Me.btnmnuMsKakuninMarkInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuMsKakuninMarkInput.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.btnmnuMsKakuninMarkInput.ExecuteEnterClick = False
        Me.btnmnuMsKakuninMarkInput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuMsKakuninMarkInput.Location = New System.Drawing.Point(8, 278)
        Me.btnmnuMsKakuninMarkInput.MenuID = "mnuMsKakuninMarkInput"
        Me.btnmnuMsKakuninMarkInput.MenuNumber = "40"
        Me.btnmnuMsKakuninMarkInput.Name = "btnmnuMsKakuninMarkInput"
        Me.btnmnuMsKakuninMarkInput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuMsKakuninMarkInput.TabIndex = 10
        Me.btnmnuMsKakuninMarkInput.Text = "btnmnuMsKakuninMarkInput"
        Me.btnmnuMsKakuninMarkInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuMsNenkanYosanInput
        '
        Appearance8.TextHAlignAsString = "Left"
        Me.btnmnuMsNenkanYosanInput.Appearance = Appearance8
        Me.btnmnuMsNenkanYosanInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuMsNenkanYosanInput.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.btnmnuMsNenkanYosanInput.ExecuteEnterClick = False
        Me.btnmnuMsNenkanYosanInput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuMsNenkanYosanInput.Location = New System.Drawing.Point(8, 226)
        Me.btnmnuMsNenkanYosanInput.MenuID = "mnuMsNenkanYosanInput"
        Me.btnmnuMsNenkanYosanInput.MenuNumber = "38"
        Me.btnmnuMsNenkanYosanInput.Name = "btnmnuMsNenkanYosanInput"
        Me.btnmnuMsNenkanYosanInput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuMsNenkanYosanInput.TabIndex = 8
        Me.btnmnuMsNenkanYosanInput.Text = "btnmnuMsNenkanYosanInput"
        Me.btnmnuMsNenkanYosanInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuMsZandakaInput
        '
        Appearance9.TextHAlignAsString = "Left"
        Me.btnmnuMsZandakaInput.Appearance = Appearance9
        Me.btnmnuMsZandakaInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuMsZandakaInput.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.btnmnuMsZandakaInput.ExecuteEnterClick = False
        Me.btnmnuMsZandakaInput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuMsZandakaInput.Location = New System.Drawing.Point(8, 200)
        Me.btnmnuMsZandakaInput.MenuID = "mnuMsZandakaInput"
        Me.btnmnuMsZandakaInput.MenuNumber = "37"
        Me.btnmnuMsZandakaInput.Name = "btnmnuMsZandakaInput"
        Me.btnmnuMsZandakaInput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuMsZandakaInput.TabIndex = 7
        Me.btnmnuMsZandakaInput.Text = "btnmnuMsZandakaInput"
        Me.btnmnuMsZandakaInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuMsKazeiKubunSortSettei
        '
        Appearance10.TextHAlignAsString = "Left"
        Me.btnmnuMsKazeiKubunSortSettei.Appearance = Appearance10
        Me.btnmnuMsKazeiKubunSortSettei.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuMsKazeiKubunSortSettei.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.btnmnuMsKazeiKubunSortSettei.ExecuteEnterClick = False
        Me.btnmnuMsKazeiKubunSortSettei.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuMsKazeiKubunSortSettei.Location = New System.Drawing.Point(8, 148)
        Me.btnmnuMsKazeiKubunSortSettei.MenuID = "mnuMsKazeiKubunSortSettei"
        Me.btnmnuMsKazeiKubunSortSettei.MenuNumber = "35"
        Me.btnmnuMsKazeiKubunSortSettei.Name = "btnmnuMsKazeiKubunSortSettei"
        Me.btnmnuMsKazeiKubunSortSettei.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuMsKazeiKubunSortSettei.TabIndex = 5
        Me.btnmnuMsKazeiKubunSortSettei.Text = "btnmnuMsKazeiKubunSortSettei"
        Me.btnmnuMsKazeiKubunSortSettei.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuMsTekiyoInput
        '
        Appearance11.TextHAlignAsString = "Left"
        Me.btnmnuMsTekiyoInput.Appearance = Appearance11
        Me.btnmnuMsTekiyoInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuMsTekiyoInput.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.btnmnuMsTekiyoInput.ExecuteEnterClick = False
        Me.btnmnuMsTekiyoInput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuMsTekiyoInput.Location = New System.Drawing.Point(8, 122)
        Me.btnmnuMsTekiyoInput.MenuID = "mnuMsTekiyoInput"
        Me.btnmnuMsTekiyoInput.MenuNumber = "34"
        Me.btnmnuMsTekiyoInput.Name = "btnmnuMsTekiyoInput"
        Me.btnmnuMsTekiyoInput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuMsTekiyoInput.TabIndex = 4
        Me.btnmnuMsTekiyoInput.Text = "btnmnuMsTekiyoInput"
        Me.btnmnuMsTekiyoInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuMsHojoKamokuInput
        '
        Appearance12.TextHAlignAsString = "Left"
        Me.btnmnuMsHojoKamokuInput.Appearance = Appearance12
        Me.btnmnuMsHojoKamokuInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuMsHojoKamokuInput.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.btnmnuMsHojoKamokuInput.ExecuteEnterClick = False
        Me.btnmnuMsHojoKamokuInput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuMsHojoKamokuInput.Location = New System.Drawing.Point(8, 96)
        Me.btnmnuMsHojoKamokuInput.MenuID = "mnuMsHojoKamokuInput"
        Me.btnmnuMsHojoKamokuInput.MenuNumber = "33"
        Me.btnmnuMsHojoKamokuInput.Name = "btnmnuMsHojoKamokuInput"
        Me.btnmnuMsHojoKamokuInput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuMsHojoKamokuInput.TabIndex = 3
        Me.btnmnuMsHojoKamokuInput.Text = "btnmnuMsHojoKamokuInput"
        Me.btnmnuMsHojoKamokuInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuMsKanjoKamokuInput
        '
        Appearance13.TextHAlignAsString = "Left"
        Me.btnmnuMsKanjoKamokuInput.Appearance = Appearance13
        Me.btnmnuMsKanjoKamokuInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuMsKanjoKamokuInput.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.btnmnuMsKanjoKamokuInput.ExecuteEnterClick = False
        Me.btnmnuMsKanjoKamokuInput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuMsKanjoKamokuInput.Location = New System.Drawing.Point(8, 70)
        Me.btnmnuMsKanjoKamokuInput.MenuID = "mnuMsKanjoKamokuInput"
        Me.btnmnuMsKanjoKamokuInput.MenuNumber = "32"
        Me.btnmnuMsKanjoKamokuInput.Name = "btnmnuMsKanjoKamokuInput"
        Me.btnmnuMsKanjoKamokuInput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuMsKanjoKamokuInput.TabIndex = 2
        Me.btnmnuMsKanjoKamokuInput.Text = "btnmnuMsKanjoKamokuInput"
        Me.btnmnuMsKanjoKamokuInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuMsBasicInfoInput
        '
        Appearance14.TextHAlignAsString = "Left"
        Me.btnmnuMsBasicInfoInput.Appearance = Appearance14
        Me.btnmnuMsBasicInfoInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuMsBasicInfoInput.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.btnmnuMsBasicInfoInput.ExecuteEnterClick = False
        Me.btnmnuMsBasicInfoInput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuMsBasicInfoInput.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuMsBasicInfoInput.MenuID = "mnuMsBasicInfoInput"
        Me.btnmnuMsBasicInfoInput.MenuNumber = "31"
        Me.btnmnuMsBasicInfoInput.Name = "btnmnuMsBasicInfoInput"
        Me.btnmnuMsBasicInfoInput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuMsBasicInfoInput.TabIndex = 1
        Me.btnmnuMsBasicInfoInput.Text = "btnmnuMsBasicInfoInput"
        Me.btnmnuMsBasicInfoInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblJizen
        '
        Appearance15.ImageBackground = CType(resources.GetObject("Appearance14.ImageBackground"), System.Drawing.Image)
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblJizen.Appearance = Appearance15
        Me.lblJizen.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJizen.Location = New System.Drawing.Point(0, 2)
        Me.lblJizen.Name = "lblJizen"
        Me.lblJizen.Size = New System.Drawing.Size(280, 38)
        Me.lblJizen.TabIndex = 0
        Me.lblJizen.Text = "事前登録情報"
        '
        'gpbYoyakuInfo
        '
        Appearance16.BackColor = System.Drawing.Color.FromArgb(242, 250, 227)
        Me.gpbYoyakuInfo.ContentAreaAppearance = Appearance16
        Me.gpbYoyakuInfo.Controls.Add(Me.btnmnuMsPrintYoyakuInput)
        Me.gpbYoyakuInfo.Controls.Add(Me.lblYoyakuInfo)
        Appearance17.ForeColor = System.Drawing.Color.Blue
        Me.gpbYoyakuInfo.HeaderAppearance = Appearance17
        Me.gpbYoyakuInfo.Location = New System.Drawing.Point(304, 52)
        Me.gpbYoyakuInfo.Name = "gpbYoyakuInfo"
        Me.gpbYoyakuInfo.Size = New System.Drawing.Size(280, 82)
        Me.gpbYoyakuInfo.TabIndex = 2
        '
        'btnmnuMsPrintYoyakuInput
        '
        Appearance18.TextHAlignAsString = "Left"
        Me.btnmnuMsPrintYoyakuInput.Appearance = Appearance18
        Me.btnmnuMsPrintYoyakuInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuMsPrintYoyakuInput.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.btnmnuMsPrintYoyakuInput.ExecuteEnterClick = False
        Me.btnmnuMsPrintYoyakuInput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuMsPrintYoyakuInput.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuMsPrintYoyakuInput.MenuID = "mnuMsPrintYoyakuInput"
        Me.btnmnuMsPrintYoyakuInput.MenuNumber = "51"
        Me.btnmnuMsPrintYoyakuInput.Name = "btnmnuMsPrintYoyakuInput"
        Me.btnmnuMsPrintYoyakuInput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuMsPrintYoyakuInput.TabIndex = 1
        Me.btnmnuMsPrintYoyakuInput.Text = "btnmnuMsPrintYoyakuInput"
        Me.btnmnuMsPrintYoyakuInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblYoyakuInfo
        '
        Appearance19.ImageBackground = CType(resources.GetObject("Appearance18.ImageBackground"), System.Drawing.Image)
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblYoyakuInfo.Appearance = Appearance19
        Me.lblYoyakuInfo.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYoyakuInfo.Location = New System.Drawing.Point(0, 2)
        Me.lblYoyakuInfo.Name = "lblYoyakuInfo"
        Me.lblYoyakuInfo.Size = New System.Drawing.Size(280, 38)
        Me.lblYoyakuInfo.TabIndex = 0
        Me.lblYoyakuInfo.Text = "出力予約情報"
        '
        'gpbOther
        '
        Appearance20.BackColor = System.Drawing.Color.FromArgb(242, 250, 227)
        Me.gpbOther.ContentAreaAppearance = Appearance20
        Me.gpbOther.Controls.Add(Me.lblOther)
        Me.gpbOther.Controls.Add(Me.btnmnuMsFintechSetting)
        Appearance21.ForeColor = System.Drawing.Color.Blue
        Me.gpbOther.HeaderAppearance = Appearance21
        Me.gpbOther.Location = New System.Drawing.Point(304, 328)
        Me.gpbOther.Name = "gpbOther"
        Me.gpbOther.Size = New System.Drawing.Size(280, 96)
        Me.gpbOther.TabIndex = 5
        '
        'lblOther
        '
        Appearance22.ImageBackground = CType(resources.GetObject("Appearance21.ImageBackground"), System.Drawing.Image)
        Appearance22.TextHAlignAsString = "Center"
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblOther.Appearance = Appearance22
        Me.lblOther.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOther.Location = New System.Drawing.Point(0, 2)
        Me.lblOther.Name = "lblOther"
        Me.lblOther.Size = New System.Drawing.Size(280, 38)
        Me.lblOther.TabIndex = 0
        Me.lblOther.Text = "その他"
        '
        'btnmnuMsFintechSetting
        '
        Appearance23.TextHAlignAsString = "Left"
        Me.btnmnuMsFintechSetting.Appearance = Appearance23
        Me.btnmnuMsFintechSetting.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuMsFintechSetting.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.btnmnuMsFintechSetting.ExecuteEnterClick = False
        Me.btnmnuMsFintechSetting.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuMsFintechSetting.Location = New System.Drawing.Point(8, 46)
        Me.btnmnuMsFintechSetting.MenuID = "mnuMsFintechSetting"
        Me.btnmnuMsFintechSetting.MenuNumber = "91"
        Me.btnmnuMsFintechSetting.Name = "btnmnuMsFintechSetting"
        Me.btnmnuMsFintechSetting.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuMsFintechSetting.TabIndex = 1
        Me.btnmnuMsFintechSetting.Text = "btnmnuMsFintechSetting"
        Me.btnmnuMsFintechSetting.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuFwUserMenuSettei
        '
        Appearance24.TextHAlignAsString = "Left"
        Me.btnmnuFwUserMenuSettei.Appearance = Appearance24
        Me.btnmnuFwUserMenuSettei.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuFwUserMenuSettei.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.btnmnuFwUserMenuSettei.ExecuteEnterClick = False
        Me.btnmnuFwUserMenuSettei.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuFwUserMenuSettei.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuFwUserMenuSettei.MenuID = "mnuFwUserMenuSettei"
        Me.btnmnuFwUserMenuSettei.MenuNumber = "61"
        Me.btnmnuFwUserMenuSettei.Name = "btnmnuFwUserMenuSettei"
        Me.btnmnuFwUserMenuSettei.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuFwUserMenuSettei.TabIndex = 1
        Me.btnmnuFwUserMenuSettei.Text = "btnmnuFwUserMenuSettei"
        Me.btnmnuFwUserMenuSettei.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'gpbUserSettei
        '
        Appearance25.BackColor = System.Drawing.Color.FromArgb(242, 250, 227)
        Me.gpbUserSettei.ContentAreaAppearance = Appearance25
        Me.gpbUserSettei.Controls.Add(Me.lblUserSettei)
        Me.gpbUserSettei.Controls.Add(Me.btnmnuFwUserMenuSettei)
        Appearance26.ForeColor = System.Drawing.Color.Blue
        Me.gpbUserSettei.HeaderAppearance = Appearance26
        Me.gpbUserSettei.Location = New System.Drawing.Point(304, 144)
        Me.gpbUserSettei.Name = "gpbUserSettei"
        Me.gpbUserSettei.Size = New System.Drawing.Size(280, 82)
        Me.gpbUserSettei.TabIndex = 3
        '
        'lblUserSettei
        '
        Appearance27.ImageBackground = CType(resources.GetObject("Appearance26.ImageBackground"), System.Drawing.Image)
        Appearance27.TextHAlignAsString = "Center"
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblUserSettei.Appearance = Appearance27
        Me.lblUserSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUserSettei.Location = New System.Drawing.Point(0, 2)
        Me.lblUserSettei.Name = "lblUserSettei"
        Me.lblUserSettei.Size = New System.Drawing.Size(280, 38)
        Me.lblUserSettei.TabIndex = 0
        Me.lblUserSettei.Text = "ユーザ設定メニュー設定情報"
        '
        'gpbShinkokushoInput
        '
        Appearance28.BackColor = System.Drawing.Color.FromArgb(242, 250, 227)
        Me.gpbShinkokushoInput.ContentAreaAppearance = Appearance28
        Me.gpbShinkokushoInput.Controls.Add(Me.lblShzDataInput)
        Me.gpbShinkokushoInput.Controls.Add(Me.btnmnuShKentouInput)
        Appearance29.ForeColor = System.Drawing.Color.Blue
        Me.gpbShinkokushoInput.HeaderAppearance = Appearance29
        Me.gpbShinkokushoInput.Location = New System.Drawing.Point(304, 236)
        Me.gpbShinkokushoInput.Name = "gpbShinkokushoInput"
        Me.gpbShinkokushoInput.Size = New System.Drawing.Size(280, 82)
        Me.gpbShinkokushoInput.TabIndex = 4
        '
        'lblShzDataInput
        '
        Appearance30.ImageBackground = CType(resources.GetObject("Appearance29.ImageBackground"), System.Drawing.Image)
        Appearance30.TextHAlignAsString = "Center"
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblShzDataInput.Appearance = Appearance30
        Me.lblShzDataInput.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShzDataInput.Location = New System.Drawing.Point(0, 2)
        Me.lblShzDataInput.Name = "lblShzDataInput"
        Me.lblShzDataInput.Size = New System.Drawing.Size(280, 38)
        Me.lblShzDataInput.TabIndex = 0
        Me.lblShzDataInput.Text = "消費税データ入力処理"
        '
        'btnmnuShKentouInput
        '
        Appearance31.TextHAlignAsString = "Left"
        Me.btnmnuShKentouInput.Appearance = Appearance31
        Me.btnmnuShKentouInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuShKentouInput.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.btnmnuShKentouInput.ExecuteEnterClick = False
        Me.btnmnuShKentouInput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuShKentouInput.Location = New System.Drawing.Point(8, 47)
        Me.btnmnuShKentouInput.MenuID = "mnuJizenShKentouInput"
        Me.btnmnuShKentouInput.MenuNumber = "71"
        Me.btnmnuShKentouInput.Name = "btnmnuShKentouInput"
        Me.btnmnuShKentouInput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuShKentouInput.TabIndex = 1
        Me.btnmnuShKentouInput.Text = "btnmnuShKentouInput"
        Me.btnmnuShKentouInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'ZaiFwMenuPageJizenToroku
        '
        Me.Controls.Add(Me.gpbShinkokushoInput)
        Me.Controls.Add(Me.gpbUserSettei)
        Me.Controls.Add(Me.gpbYoyakuInfo)
        Me.Controls.Add(Me.gpbJizen)
        Me.Controls.Add(Me.gpbOther)
        Me.Name = "ZaiFwMenuPageJizenToroku"
        Me.Controls.SetChildIndex(Me.gpbOther, 0)
        Me.Controls.SetChildIndex(Me.gpbJizen, 0)
        Me.Controls.SetChildIndex(Me.gpbYoyakuInfo, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbUserSettei, 0)
        Me.Controls.SetChildIndex(Me.gpbShinkokushoInput, 0)
        CType(Me.gpbJizen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbJizen.ResumeLayout(False)
        CType(Me.gpbYoyakuInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbYoyakuInfo.ResumeLayout(False)
        CType(Me.gpbOther, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbOther.ResumeLayout(False)
        CType(Me.gpbUserSettei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbUserSettei.ResumeLayout(False)
        CType(Me.gpbShinkokushoInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShinkokushoInput.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblYoyakuInfo As Framework.UI.JalnorexLabel
    Friend WithEvents lblJizen As Framework.UI.JalnorexLabel
    Friend WithEvents lblOther As Framework.UI.JalnorexLabel
    Friend WithEvents gpbJizen As Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbYoyakuInfo As Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbOther As Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbUserSettei As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblUserSettei As Framework.UI.JalnorexLabel
    Friend WithEvents btnmnuMsShiwakeJishoList As ZaiFwMenuButton
    Friend WithEvents btnmnuMsFukaJohoSettei As ZaiFwMenuButton
    Friend WithEvents btnmnuMsColorSettei As ZaiFwMenuButton
    Friend WithEvents btnmnuMsBumonJigyoKbnInput As ZaiFwMenuButton
    Friend WithEvents btnmnuMsKakuninMarkInput As ZaiFwMenuButton
    Friend WithEvents btnmnuMsNenkanYosanInput As ZaiFwMenuButton
    Friend WithEvents btnmnuMsZandakaInput As ZaiFwMenuButton
    Friend WithEvents btnmnuMsKazeiKubunSortSettei As ZaiFwMenuButton
    Friend WithEvents btnmnuMsTekiyoInput As ZaiFwMenuButton
    Friend WithEvents btnmnuMsHojoKamokuInput As ZaiFwMenuButton
    Friend WithEvents btnmnuMsKanjoKamokuInput As ZaiFwMenuButton
    Friend WithEvents btnmnuMsBasicInfoInput As ZaiFwMenuButton
    Friend WithEvents btnmnuMsPrintYoyakuInput As ZaiFwMenuButton
    Friend WithEvents btnmnuFwUserMenuSettei As ZaiFwMenuButton
    Friend WithEvents gpbShinkokushoInput As Framework.UI.JalnorexGroupBox
    Friend WithEvents btnmnuShKentouInput As ZaiFwMenuButton
    Friend WithEvents btnmnuMsFintechSetting As ZaiFwMenuButton
    Friend WithEvents lblShzDataInput As Framework.UI.JalnorexLabel
End Class
