Imports System.ComponentModel
Imports System.Drawing.Design


Partial Public Class ZaiFwMenuPageCF
    Inherits ZaiFwMenuPageBase

#Region " Windows フォーム デザイナで必要です。 "

    Private components As System.ComponentModel.IContainer

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Protected Friend WithEvents gpbBumonMotoChoOutput As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbBumonKanriOutput As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbBumonInfo As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents btnmnuCfKeisanKikanSettei As ZaiFwMenuButton
    Friend WithEvents lblKeiasnkikanSettei As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblCFSetteiInfo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents btnmnuCfKamokuSaiInyo As ZaiFwMenuButton
    Friend WithEvents btnmnuCfChoseiKamokuInput As ZaiFwMenuButton
    Friend WithEvents btnmnuCfKamokuInput As ZaiFwMenuButton
    Friend WithEvents btnmnuCfBunsekiHyoOutput As ZaiFwMenuButton
    Friend WithEvents btnmnuCf3kiHikakuCFKeisanshoOutput As ZaiFwMenuButton
    Friend WithEvents btnmnuCfGenkinDotobutsuNaiyoOutput As ZaiFwMenuButton
    Friend WithEvents btnmnuCfUchiwakehyoOutput As ZaiFwMenuButton
    Friend WithEvents btnmnuCfKeisanshoOutput As ZaiFwMenuButton
    Friend WithEvents lblCFOutput As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents btnmnuCfZaimuKamokuInyoKakuninHyoOutput As ZaiFwMenuButton
    Friend WithEvents btnmnuCfChoseiInput As ZaiFwMenuButton

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiFwMenuPageCF))
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.gpbBumonMotoChoOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.lblCFSetteiInfo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.btnmnuCfKamokuSaiInyo = New ZaiFwMenuButton(Me.components)
        Me.btnmnuCfChoseiKamokuInput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuCfKamokuInput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuCfChoseiInput = New ZaiFwMenuButton(Me.components)
        Me.gpbBumonKanriOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.btnmnuCfZaimuKamokuInyoKakuninHyoOutput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuCfBunsekiHyoOutput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuCf3kiHikakuCFKeisanshoOutput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuCfGenkinDotobutsuNaiyoOutput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuCfUchiwakehyoOutput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuCfKeisanshoOutput = New ZaiFwMenuButton(Me.components)
        Me.lblCFOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.gpbBumonInfo = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.btnmnuCfKeisanKikanSettei = New ZaiFwMenuButton(Me.components)
        Me.lblKeiasnkikanSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        CType(Me.gpbBumonMotoChoOutput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbBumonMotoChoOutput.SuspendLayout()
        CType(Me.gpbBumonKanriOutput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbBumonKanriOutput.SuspendLayout()
        CType(Me.gpbBumonInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbBumonInfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "キャッシュ・フロー計算処理"
        '
        'gpbBumonMotoChoOutput
        '
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbBumonMotoChoOutput.ContentAreaAppearance = Appearance1
        Me.gpbBumonMotoChoOutput.Controls.Add(Me.lblCFSetteiInfo)
        Me.gpbBumonMotoChoOutput.Controls.Add(Me.btnmnuCfKamokuSaiInyo)
        Me.gpbBumonMotoChoOutput.Controls.Add(Me.btnmnuCfChoseiKamokuInput)
        Me.gpbBumonMotoChoOutput.Controls.Add(Me.btnmnuCfKamokuInput)
        Appearance6.ForeColor = System.Drawing.Color.Blue
        Me.gpbBumonMotoChoOutput.HeaderAppearance = Appearance6
        Me.gpbBumonMotoChoOutput.Location = New System.Drawing.Point(8, 176)
        Me.gpbBumonMotoChoOutput.Name = "gpbBumonMotoChoOutput"
        Me.gpbBumonMotoChoOutput.Size = New System.Drawing.Size(280, 130)
        Me.gpbBumonMotoChoOutput.TabIndex = 2
        '
        'lblCFSetteiInfo
        '
        Appearance2.ImageBackground = CType(resources.GetObject("Appearance2.ImageBackground"), System.Drawing.Image)
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblCFSetteiInfo.Appearance = Appearance2
        Me.lblCFSetteiInfo.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCFSetteiInfo.Location = New System.Drawing.Point(0, 2)
        Me.lblCFSetteiInfo.Name = "lblCFSetteiInfo"
        Me.lblCFSetteiInfo.Size = New System.Drawing.Size(280, 38)
        Me.lblCFSetteiInfo.TabIndex = 0
        Me.lblCFSetteiInfo.Text = "キャッシュ・フロー設定情報"
        '
        'btnmnuCfKamokuSaiInyo
        '
        Appearance3.TextHAlignAsString = "Left"
        Me.btnmnuCfKamokuSaiInyo.Appearance = Appearance3
        Me.btnmnuCfKamokuSaiInyo.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuCfKamokuSaiInyo.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuCfKamokuSaiInyo.ExecuteEnterClick = False
        Me.btnmnuCfKamokuSaiInyo.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuCfKamokuSaiInyo.Location = New System.Drawing.Point(8, 96)
        Me.btnmnuCfKamokuSaiInyo.MenuID = "mnuCfKamokuSaiInyo"
        Me.btnmnuCfKamokuSaiInyo.MenuNumber = "43"
        Me.btnmnuCfKamokuSaiInyo.Name = "btnmnuCfKamokuSaiInyo"
        Me.btnmnuCfKamokuSaiInyo.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuCfKamokuSaiInyo.TabIndex = 3
        Me.btnmnuCfKamokuSaiInyo.Text = "btnmnuCfKamokuSaiInyo"
        Me.btnmnuCfKamokuSaiInyo.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuCfChoseiKamokuInput
        '
        Appearance4.TextHAlignAsString = "Left"
        Me.btnmnuCfChoseiKamokuInput.Appearance = Appearance4
        Me.btnmnuCfChoseiKamokuInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuCfChoseiKamokuInput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuCfChoseiKamokuInput.ExecuteEnterClick = False
        Me.btnmnuCfChoseiKamokuInput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuCfChoseiKamokuInput.Location = New System.Drawing.Point(8, 70)
        Me.btnmnuCfChoseiKamokuInput.MenuID = "mnuCfChoseiKamokuInput"
        Me.btnmnuCfChoseiKamokuInput.MenuNumber = "42"
        Me.btnmnuCfChoseiKamokuInput.Name = "btnmnuCfChoseiKamokuInput"
        Me.btnmnuCfChoseiKamokuInput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuCfChoseiKamokuInput.TabIndex = 2
        Me.btnmnuCfChoseiKamokuInput.Text = "btnmnuCfChoseiKamokuInput"
        Me.btnmnuCfChoseiKamokuInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuCfKamokuInput
        '
        Appearance5.TextHAlignAsString = "Left"
        Me.btnmnuCfKamokuInput.Appearance = Appearance5
        Me.btnmnuCfKamokuInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuCfKamokuInput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuCfKamokuInput.ExecuteEnterClick = False
        Me.btnmnuCfKamokuInput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuCfKamokuInput.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuCfKamokuInput.MenuID = "mnuCfKamokuInput"
        Me.btnmnuCfKamokuInput.MenuNumber = "41"
        Me.btnmnuCfKamokuInput.Name = "btnmnuCfKamokuInput"
        Me.btnmnuCfKamokuInput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuCfKamokuInput.TabIndex = 1
        Me.btnmnuCfKamokuInput.Text = "btnmnuCfKamokuInput"
        Me.btnmnuCfKamokuInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuCfChoseiInput
        '
        Appearance7.TextHAlignAsString = "Left"
        Me.btnmnuCfChoseiInput.Appearance = Appearance7
        Me.btnmnuCfChoseiInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuCfChoseiInput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuCfChoseiInput.ExecuteEnterClick = False
        Me.btnmnuCfChoseiInput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuCfChoseiInput.Location = New System.Drawing.Point(8, 70)
        Me.btnmnuCfChoseiInput.MenuID = "mnuCfChoseiInput"
        Me.btnmnuCfChoseiInput.MenuNumber = "32"
        Me.btnmnuCfChoseiInput.Name = "btnmnuCfChoseiInput"
        Me.btnmnuCfChoseiInput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuCfChoseiInput.TabIndex = 2
        Me.btnmnuCfChoseiInput.Text = "btnmnuCfChoseiInput"
        Me.btnmnuCfChoseiInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'gpbBumonKanriOutput
        '
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbBumonKanriOutput.ContentAreaAppearance = Appearance8
        Me.gpbBumonKanriOutput.Controls.Add(Me.btnmnuCfZaimuKamokuInyoKakuninHyoOutput)
        Me.gpbBumonKanriOutput.Controls.Add(Me.btnmnuCfBunsekiHyoOutput)
        Me.gpbBumonKanriOutput.Controls.Add(Me.btnmnuCf3kiHikakuCFKeisanshoOutput)
        Me.gpbBumonKanriOutput.Controls.Add(Me.btnmnuCfGenkinDotobutsuNaiyoOutput)
        Me.gpbBumonKanriOutput.Controls.Add(Me.btnmnuCfUchiwakehyoOutput)
        Me.gpbBumonKanriOutput.Controls.Add(Me.btnmnuCfKeisanshoOutput)
        Me.gpbBumonKanriOutput.Controls.Add(Me.lblCFOutput)
        Appearance16.ForeColor = System.Drawing.Color.Blue
        Me.gpbBumonKanriOutput.HeaderAppearance = Appearance16
        Me.gpbBumonKanriOutput.Location = New System.Drawing.Point(304, 52)
        Me.gpbBumonKanriOutput.Name = "gpbBumonKanriOutput"
        Me.gpbBumonKanriOutput.Size = New System.Drawing.Size(280, 208)
        Me.gpbBumonKanriOutput.TabIndex = 3
        '
        'btnmnuCfZaimuKamokuInyoKakuninHyoOutput
        '
        Appearance9.TextHAlignAsString = "Left"
        Me.btnmnuCfZaimuKamokuInyoKakuninHyoOutput.Appearance = Appearance9
        Me.btnmnuCfZaimuKamokuInyoKakuninHyoOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuCfZaimuKamokuInyoKakuninHyoOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuCfZaimuKamokuInyoKakuninHyoOutput.ExecuteEnterClick = False
        Me.btnmnuCfZaimuKamokuInyoKakuninHyoOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuCfZaimuKamokuInyoKakuninHyoOutput.Location = New System.Drawing.Point(8, 174)
        Me.btnmnuCfZaimuKamokuInyoKakuninHyoOutput.MenuID = "mnuCfZaimuKamokuInyoKakuninHyoOutput"
        Me.btnmnuCfZaimuKamokuInyoKakuninHyoOutput.MenuNumber = "56"
        Me.btnmnuCfZaimuKamokuInyoKakuninHyoOutput.Name = "btnmnuCfZaimuKamokuInyoKakuninHyoOutput"
        Me.btnmnuCfZaimuKamokuInyoKakuninHyoOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuCfZaimuKamokuInyoKakuninHyoOutput.TabIndex = 6
        Me.btnmnuCfZaimuKamokuInyoKakuninHyoOutput.Text = "btnmnuCfZaimuKamokuInyoKakuninHyoOutput"
        Me.btnmnuCfZaimuKamokuInyoKakuninHyoOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuCfBunsekiHyoOutput
        '
        Appearance10.TextHAlignAsString = "Left"
        Me.btnmnuCfBunsekiHyoOutput.Appearance = Appearance10
        Me.btnmnuCfBunsekiHyoOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuCfBunsekiHyoOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuCfBunsekiHyoOutput.ExecuteEnterClick = False
        Me.btnmnuCfBunsekiHyoOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuCfBunsekiHyoOutput.Location = New System.Drawing.Point(8, 148)
        Me.btnmnuCfBunsekiHyoOutput.MenuID = "mnuCfBunsekiHyoOutput"
        Me.btnmnuCfBunsekiHyoOutput.MenuNumber = "55"
        Me.btnmnuCfBunsekiHyoOutput.Name = "btnmnuCfBunsekiHyoOutput"
        Me.btnmnuCfBunsekiHyoOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuCfBunsekiHyoOutput.TabIndex = 5
        Me.btnmnuCfBunsekiHyoOutput.Text = "btnmnuCfBunsekiHyoOutput"
        Me.btnmnuCfBunsekiHyoOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuCf3kiHikakuCFKeisanshoOutput
        '
        Appearance11.TextHAlignAsString = "Left"
        Me.btnmnuCf3kiHikakuCFKeisanshoOutput.Appearance = Appearance11
        Me.btnmnuCf3kiHikakuCFKeisanshoOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuCf3kiHikakuCFKeisanshoOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuCf3kiHikakuCFKeisanshoOutput.ExecuteEnterClick = False
        Me.btnmnuCf3kiHikakuCFKeisanshoOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuCf3kiHikakuCFKeisanshoOutput.Location = New System.Drawing.Point(8, 122)
        Me.btnmnuCf3kiHikakuCFKeisanshoOutput.MenuID = "mnuCf3kiHikakuCFKeisanshoOutput"
        Me.btnmnuCf3kiHikakuCFKeisanshoOutput.MenuNumber = "54"
        Me.btnmnuCf3kiHikakuCFKeisanshoOutput.Name = "btnmnuCf3kiHikakuCFKeisanshoOutput"
        Me.btnmnuCf3kiHikakuCFKeisanshoOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuCf3kiHikakuCFKeisanshoOutput.TabIndex = 4
        Me.btnmnuCf3kiHikakuCFKeisanshoOutput.Text = "btnmnuCf3kiHikakuCFKeisanshoOutput"
        Me.btnmnuCf3kiHikakuCFKeisanshoOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuCfGenkinDotobutsuNaiyoOutput
        '
        Appearance12.TextHAlignAsString = "Left"
        Me.btnmnuCfGenkinDotobutsuNaiyoOutput.Appearance = Appearance12
        Me.btnmnuCfGenkinDotobutsuNaiyoOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuCfGenkinDotobutsuNaiyoOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuCfGenkinDotobutsuNaiyoOutput.ExecuteEnterClick = False
        Me.btnmnuCfGenkinDotobutsuNaiyoOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuCfGenkinDotobutsuNaiyoOutput.Location = New System.Drawing.Point(8, 96)
        Me.btnmnuCfGenkinDotobutsuNaiyoOutput.MenuID = "mnuCfGenkinDotobutsuNaiyoOutput"
        Me.btnmnuCfGenkinDotobutsuNaiyoOutput.MenuNumber = "53"
        Me.btnmnuCfGenkinDotobutsuNaiyoOutput.Name = "btnmnuCfGenkinDotobutsuNaiyoOutput"
        Me.btnmnuCfGenkinDotobutsuNaiyoOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuCfGenkinDotobutsuNaiyoOutput.TabIndex = 3
        Me.btnmnuCfGenkinDotobutsuNaiyoOutput.Text = "btnmnuCfGenkinDotobutsuNaiyoOutput"
        Me.btnmnuCfGenkinDotobutsuNaiyoOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuCfUchiwakehyoOutput
        '
        Appearance13.TextHAlignAsString = "Left"
        Me.btnmnuCfUchiwakehyoOutput.Appearance = Appearance13
        Me.btnmnuCfUchiwakehyoOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuCfUchiwakehyoOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuCfUchiwakehyoOutput.ExecuteEnterClick = False
        Me.btnmnuCfUchiwakehyoOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuCfUchiwakehyoOutput.Location = New System.Drawing.Point(8, 70)
        Me.btnmnuCfUchiwakehyoOutput.MenuID = "mnuCfUchiwakehyoOutput"
        Me.btnmnuCfUchiwakehyoOutput.MenuNumber = "52"
        Me.btnmnuCfUchiwakehyoOutput.Name = "btnmnuCfUchiwakehyoOutput"
        Me.btnmnuCfUchiwakehyoOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuCfUchiwakehyoOutput.TabIndex = 2
        Me.btnmnuCfUchiwakehyoOutput.Text = "btnmnuCfUchiwakehyoOutput"
        Me.btnmnuCfUchiwakehyoOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuCfKeisanshoOutput
        '
        Appearance14.TextHAlignAsString = "Left"
        Me.btnmnuCfKeisanshoOutput.Appearance = Appearance14
        Me.btnmnuCfKeisanshoOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuCfKeisanshoOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuCfKeisanshoOutput.ExecuteEnterClick = False
        Me.btnmnuCfKeisanshoOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuCfKeisanshoOutput.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuCfKeisanshoOutput.MenuID = "mnuCfKeisanshoOutput"
        Me.btnmnuCfKeisanshoOutput.MenuNumber = "51"
        Me.btnmnuCfKeisanshoOutput.Name = "btnmnuCfKeisanshoOutput"
        Me.btnmnuCfKeisanshoOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuCfKeisanshoOutput.TabIndex = 1
        Me.btnmnuCfKeisanshoOutput.Text = "btnmnuCfKeisanshoOutput"
        Me.btnmnuCfKeisanshoOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblCFOutput
        '
        Appearance15.ImageBackground = CType(resources.GetObject("Appearance15.ImageBackground"), System.Drawing.Image)
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblCFOutput.Appearance = Appearance15
        Me.lblCFOutput.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCFOutput.Location = New System.Drawing.Point(0, 2)
        Me.lblCFOutput.Name = "lblCFOutput"
        Me.lblCFOutput.Size = New System.Drawing.Size(280, 38)
        Me.lblCFOutput.TabIndex = 0
        Me.lblCFOutput.Text = "キャッシュ・フロー出力処理"
        '
        'gpbBumonInfo
        '
        Appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbBumonInfo.ContentAreaAppearance = Appearance17
        Me.gpbBumonInfo.Controls.Add(Me.btnmnuCfKeisanKikanSettei)
        Me.gpbBumonInfo.Controls.Add(Me.lblKeiasnkikanSettei)
        Me.gpbBumonInfo.Controls.Add(Me.btnmnuCfChoseiInput)
        Appearance20.ForeColor = System.Drawing.Color.Blue
        Me.gpbBumonInfo.HeaderAppearance = Appearance20
        Me.gpbBumonInfo.Location = New System.Drawing.Point(8, 52)
        Me.gpbBumonInfo.Name = "gpbBumonInfo"
        Me.gpbBumonInfo.Size = New System.Drawing.Size(280, 105)
        Me.gpbBumonInfo.TabIndex = 1
        '
        'btnmnuCfKeisanKikanSettei
        '
        Appearance18.TextHAlignAsString = "Left"
        Me.btnmnuCfKeisanKikanSettei.Appearance = Appearance18
        Me.btnmnuCfKeisanKikanSettei.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuCfKeisanKikanSettei.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuCfKeisanKikanSettei.ExecuteEnterClick = False
        Me.btnmnuCfKeisanKikanSettei.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuCfKeisanKikanSettei.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuCfKeisanKikanSettei.MenuID = "mnuCfKeisanKikanSettei"
        Me.btnmnuCfKeisanKikanSettei.MenuNumber = "31"
        Me.btnmnuCfKeisanKikanSettei.Name = "btnmnuCfKeisanKikanSettei"
        Me.btnmnuCfKeisanKikanSettei.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuCfKeisanKikanSettei.TabIndex = 1
        Me.btnmnuCfKeisanKikanSettei.Text = "btnmnuCfKeisanKikanSettei"
        Me.btnmnuCfKeisanKikanSettei.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblKeiasnkikanSettei
        '
        Appearance19.ImageBackground = CType(resources.GetObject("Appearance19.ImageBackground"), System.Drawing.Image)
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblKeiasnkikanSettei.Appearance = Appearance19
        Me.lblKeiasnkikanSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeiasnkikanSettei.Location = New System.Drawing.Point(0, 2)
        Me.lblKeiasnkikanSettei.Name = "lblKeiasnkikanSettei"
        Me.lblKeiasnkikanSettei.Size = New System.Drawing.Size(280, 38)
        Me.lblKeiasnkikanSettei.TabIndex = 0
        Me.lblKeiasnkikanSettei.Text = "計算期間指定・調整入力"
        '
        'ZaiFwMenuPageCF
        '
        Me.Controls.Add(Me.gpbBumonMotoChoOutput)
        Me.Controls.Add(Me.gpbBumonKanriOutput)
        Me.Controls.Add(Me.gpbBumonInfo)
        Me.Name = "ZaiFwMenuPageCF"
        Me.Controls.SetChildIndex(Me.gpbBumonInfo, 0)
        Me.Controls.SetChildIndex(Me.gpbBumonKanriOutput, 0)
        Me.Controls.SetChildIndex(Me.gpbBumonMotoChoOutput, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        CType(Me.gpbBumonMotoChoOutput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbBumonMotoChoOutput.ResumeLayout(False)
        CType(Me.gpbBumonKanriOutput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbBumonKanriOutput.ResumeLayout(False)
        CType(Me.gpbBumonInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbBumonInfo.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
