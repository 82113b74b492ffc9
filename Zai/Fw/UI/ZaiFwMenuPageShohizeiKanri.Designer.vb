Partial Class ZaiFwMenuPageShohizeiKanri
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

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance118 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiFwMenuPageShohizeiKanri))
        Me.gpbShohizei = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.btnmnuShJigyokubunbetsuOutput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuShKeisanOutput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuShKamokuOutput = New ZaiFwMenuButton(Me.components)
        Me.lblShohizei = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.btnmnuShKamokuShukeihyoOutput = New ZaiFwMenuButton(Me.components)
        Me.gpbShinkokushoInput = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.btnmnuShKentouInput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuShTodokedeInput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuShKikanShitei = New ZaiFwMenuButton(Me.components)
        Me.lblShinkokushoInput = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.btnmnuShYoshikiSelect = New ZaiFwMenuButton(Me.components)
        Me.gpbEtc = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.btnmnuShZenkiZenZenkiInput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuShShohyoHozonchoOutput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuShZeigakuOutput = New ZaiFwMenuButton(Me.components)
        Me.lblEtc = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexGroupBox1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.btnmnuShTeiOut = New ZaiFwMenuButton(Me.components)
        Me.btnmnuShNofushoInput = New ZaiFwMenuButton(Me.components)
        Me.lblTeishutsu = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.gpbShohizeiSimulation = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.btnmnuShKeisanHohoBetsuOutput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuShYosokuhyoOutput = New ZaiFwMenuButton(Me.components)
        Me.lblShohizeiSimulation = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        CType(Me.gpbShohizei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShohizei.SuspendLayout()
        CType(Me.gpbShinkokushoInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShinkokushoInput.SuspendLayout()
        CType(Me.gpbEtc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbEtc.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JalnorexGroupBox1.SuspendLayout()
        CType(Me.gpbShohizeiSimulation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShohizeiSimulation.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "消費税管理処理"
        '
        'gpbShohizei
        '
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbShohizei.ContentAreaAppearance = Appearance1
        Me.gpbShohizei.Controls.Add(Me.btnmnuShJigyokubunbetsuOutput)
        Me.gpbShohizei.Controls.Add(Me.btnmnuShKeisanOutput)
        Me.gpbShohizei.Controls.Add(Me.btnmnuShKamokuOutput)
        Me.gpbShohizei.Controls.Add(Me.lblShohizei)
        Me.gpbShohizei.Controls.Add(Me.btnmnuShKamokuShukeihyoOutput)
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbShohizei.HeaderAppearance = Appearance2
        Me.gpbShohizei.Location = New System.Drawing.Point(8, 52)
        Me.gpbShohizei.Name = "gpbShohizei"
        Me.gpbShohizei.Size = New System.Drawing.Size(280, 160)
        Me.gpbShohizei.TabIndex = 1
        '
        'btnmnuShJigyokubunbetsuOutput
        '
        Appearance64.TextHAlignAsString = "Left"
        Me.btnmnuShJigyokubunbetsuOutput.Appearance = Appearance64
        Me.btnmnuShJigyokubunbetsuOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuShJigyokubunbetsuOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuShJigyokubunbetsuOutput.ExecuteEnterClick = False
        Me.btnmnuShJigyokubunbetsuOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuShJigyokubunbetsuOutput.Location = New System.Drawing.Point(8, 96)
        Me.btnmnuShJigyokubunbetsuOutput.MenuID = "mnuShJigyokubunbetsuOutput"
        Me.btnmnuShJigyokubunbetsuOutput.MenuNumber = "33"
        Me.btnmnuShJigyokubunbetsuOutput.Name = "btnmnuShJigyokubunbetsuOutput"
        Me.btnmnuShJigyokubunbetsuOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuShJigyokubunbetsuOutput.TabIndex = 3
        Me.btnmnuShJigyokubunbetsuOutput.Text = "btnmnuShJigyokubunbetsuOutput"
        Me.btnmnuShJigyokubunbetsuOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuShKeisanOutput
        '
        Appearance117.TextHAlignAsString = "Left"
        Me.btnmnuShKeisanOutput.Appearance = Appearance117
        Me.btnmnuShKeisanOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuShKeisanOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuShKeisanOutput.ExecuteEnterClick = False
        Me.btnmnuShKeisanOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuShKeisanOutput.Location = New System.Drawing.Point(8, 70)
        Me.btnmnuShKeisanOutput.MenuID = "mnuShKeisanOutput"
        Me.btnmnuShKeisanOutput.MenuNumber = "32"
        Me.btnmnuShKeisanOutput.Name = "btnmnuShKeisanOutput"
        Me.btnmnuShKeisanOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuShKeisanOutput.TabIndex = 2
        Me.btnmnuShKeisanOutput.Text = "btnmnuShKeisanOutput"
        Me.btnmnuShKeisanOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuShKamokuOutput
        '
        Appearance118.TextHAlignAsString = "Left"
        Me.btnmnuShKamokuOutput.Appearance = Appearance118
        Me.btnmnuShKamokuOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuShKamokuOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuShKamokuOutput.ExecuteEnterClick = False
        Me.btnmnuShKamokuOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuShKamokuOutput.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuShKamokuOutput.MenuID = "mnuShKamokuOutput"
        Me.btnmnuShKamokuOutput.MenuNumber = "31"
        Me.btnmnuShKamokuOutput.Name = "btnmnuShKamokuOutput"
        Me.btnmnuShKamokuOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuShKamokuOutput.TabIndex = 1
        Me.btnmnuShKamokuOutput.Text = "btnmnuShKamokuOutput"
        Me.btnmnuShKamokuOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblShohizei
        '
        Appearance31.ImageBackground = CType(resources.GetObject("Appearance5.ImageBackground"), System.Drawing.Image)
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblShohizei.Appearance = Appearance31
        Me.lblShohizei.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohizei.Location = New System.Drawing.Point(0, 2)
        Me.lblShohizei.Name = "lblShohizei"
        Me.lblShohizei.Size = New System.Drawing.Size(280, 38)
        Me.lblShohizei.TabIndex = 0
        Me.lblShohizei.Text = "消費税内訳表・集計表出力"
        '
        'btnmnuShKamokuShukeihyoOutput
        '
        Appearance30.TextHAlignAsString = "Left"
        Me.btnmnuShKamokuShukeihyoOutput.Appearance = Appearance30
        Me.btnmnuShKamokuShukeihyoOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuShKamokuShukeihyoOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuShKamokuShukeihyoOutput.ExecuteEnterClick = False
        Me.btnmnuShKamokuShukeihyoOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuShKamokuShukeihyoOutput.Location = New System.Drawing.Point(8, 122)
        Me.btnmnuShKamokuShukeihyoOutput.MenuID = "mnuShKamokuShukeihyoOutput"
        Me.btnmnuShKamokuShukeihyoOutput.MenuNumber = "34"
        Me.btnmnuShKamokuShukeihyoOutput.Name = "btnmnuShKamokuShukeihyoOutput"
        Me.btnmnuShKamokuShukeihyoOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuShKamokuShukeihyoOutput.TabIndex = 5
        Me.btnmnuShKamokuShukeihyoOutput.Text = "btnmnuShKamokuShukeihyoOutput"
        Me.btnmnuShKamokuShukeihyoOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'gpbShinkokushoInput
        '
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbShinkokushoInput.ContentAreaAppearance = Appearance3
        Me.gpbShinkokushoInput.Controls.Add(Me.btnmnuShKentouInput)
        Me.gpbShinkokushoInput.Controls.Add(Me.btnmnuShTodokedeInput)
        Me.gpbShinkokushoInput.Controls.Add(Me.btnmnuShKikanShitei)
        Me.gpbShinkokushoInput.Controls.Add(Me.lblShinkokushoInput)
        Me.gpbShinkokushoInput.Controls.Add(Me.btnmnuShYoshikiSelect)
        Appearance15.ForeColor = System.Drawing.Color.Blue
        Me.gpbShinkokushoInput.HeaderAppearance = Appearance15
        Me.gpbShinkokushoInput.Location = New System.Drawing.Point(304, 52)
        Me.gpbShinkokushoInput.Name = "gpbShinkokushoInput"
        Me.gpbShinkokushoInput.Size = New System.Drawing.Size(280, 160)
        Me.gpbShinkokushoInput.TabIndex = 3
        '
        'btnmnuShKentouInput
        '
        Appearance5.TextHAlignAsString = "Left"
        Me.btnmnuShKentouInput.Appearance = Appearance5
        Me.btnmnuShKentouInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuShKentouInput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuShKentouInput.ExecuteEnterClick = False
        Me.btnmnuShKentouInput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuShKentouInput.Location = New System.Drawing.Point(8, 122)
        Me.btnmnuShKentouInput.MenuID = "mnuShKentouInput"
        Me.btnmnuShKentouInput.MenuNumber = "53"
        Me.btnmnuShKentouInput.Name = "btnmnuShKentouInput"
        Me.btnmnuShKentouInput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuShKentouInput.TabIndex = 4
        Me.btnmnuShKentouInput.Text = "btnmnuShKentouInput"
        Me.btnmnuShKentouInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuShTodokedeInput
        '
        Appearance6.TextHAlignAsString = "Left"
        Me.btnmnuShTodokedeInput.Appearance = Appearance6
        Me.btnmnuShTodokedeInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuShTodokedeInput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuShTodokedeInput.ExecuteEnterClick = False
        Me.btnmnuShTodokedeInput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuShTodokedeInput.Location = New System.Drawing.Point(8, 96)
        Me.btnmnuShTodokedeInput.MenuID = "mnuShTodokedeInput"
        Me.btnmnuShTodokedeInput.MenuNumber = "52"
        Me.btnmnuShTodokedeInput.Name = "btnmnuShTodokedeInput"
        Me.btnmnuShTodokedeInput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuShTodokedeInput.TabIndex = 3
        Me.btnmnuShTodokedeInput.Text = "btnmnuShTodokedeInput"
        Me.btnmnuShTodokedeInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuShKikanShitei
        '
        Appearance7.TextHAlignAsString = "Left"
        Me.btnmnuShKikanShitei.Appearance = Appearance7
        Me.btnmnuShKikanShitei.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuShKikanShitei.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuShKikanShitei.ExecuteEnterClick = False
        Me.btnmnuShKikanShitei.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuShKikanShitei.Location = New System.Drawing.Point(8, 70)
        Me.btnmnuShKikanShitei.MenuID = "mnuShKikanShitei"
        Me.btnmnuShKikanShitei.MenuNumber = "51"
        Me.btnmnuShKikanShitei.Name = "btnmnuShKikanShitei"
        Me.btnmnuShKikanShitei.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuShKikanShitei.TabIndex = 2
        Me.btnmnuShKikanShitei.Text = "btnmnuShKikanShitei"
        Me.btnmnuShKikanShitei.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblShinkokushoInput
        '
        Appearance16.ImageBackground = CType(resources.GetObject("Appearance12.ImageBackground"), System.Drawing.Image)
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblShinkokushoInput.Appearance = Appearance16
        Me.lblShinkokushoInput.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokushoInput.Location = New System.Drawing.Point(0, 2)
        Me.lblShinkokushoInput.Name = "lblShinkokushoInput"
        Me.lblShinkokushoInput.Size = New System.Drawing.Size(280, 38)
        Me.lblShinkokushoInput.TabIndex = 0
        Me.lblShinkokushoInput.Text = "消費税データ入力処理"
        '
        'btnmnuShYoshikiSelect
        '
        Appearance17.TextHAlignAsString = "Left"
        Me.btnmnuShYoshikiSelect.Appearance = Appearance17
        Me.btnmnuShYoshikiSelect.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuShYoshikiSelect.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuShYoshikiSelect.ExecuteEnterClick = False
        Me.btnmnuShYoshikiSelect.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuShYoshikiSelect.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuShYoshikiSelect.MenuID = "mnuSh6ShuYoshikiSelect"
        Me.btnmnuShYoshikiSelect.MenuNumber = "50"
        Me.btnmnuShYoshikiSelect.Name = "btnmnuShYoshikiSelect"
        Me.btnmnuShYoshikiSelect.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuShYoshikiSelect.TabIndex = 1
        Me.btnmnuShYoshikiSelect.Text = "btnmnuShYoshikiSelect"
        Me.btnmnuShYoshikiSelect.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'gpbEtc
        '
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbEtc.ContentAreaAppearance = Appearance11
        Me.gpbEtc.Controls.Add(Me.btnmnuShZenkiZenZenkiInput)
        Me.gpbEtc.Controls.Add(Me.btnmnuShShohyoHozonchoOutput)
        Me.gpbEtc.Controls.Add(Me.btnmnuShZeigakuOutput)
        Me.gpbEtc.Controls.Add(Me.lblEtc)
        Appearance12.ForeColor = System.Drawing.Color.Blue
        Me.gpbEtc.HeaderAppearance = Appearance12
        Me.gpbEtc.Location = New System.Drawing.Point(8, 214)
        Me.gpbEtc.Name = "gpbEtc"
        Me.gpbEtc.Size = New System.Drawing.Size(280, 132)
        Me.gpbEtc.TabIndex = 2
        '
        'btnmnuShZenkiZenZenkiInput
        '
        Appearance8.TextHAlignAsString = "Left"
        Me.btnmnuShZenkiZenZenkiInput.Appearance = Appearance8
        Me.btnmnuShZenkiZenZenkiInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuShZenkiZenZenkiInput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuShZenkiZenZenkiInput.ExecuteEnterClick = False
        Me.btnmnuShZenkiZenZenkiInput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuShZenkiZenZenkiInput.Location = New System.Drawing.Point(8, 96)
        Me.btnmnuShZenkiZenZenkiInput.MenuID = "mnuShZenkiZenZenkiInput"
        Me.btnmnuShZenkiZenZenkiInput.MenuNumber = "43"
        Me.btnmnuShZenkiZenZenkiInput.Name = "btnmnuShZenkiZenZenkiInput"
        Me.btnmnuShZenkiZenZenkiInput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuShZenkiZenZenkiInput.TabIndex = 3
        Me.btnmnuShZenkiZenZenkiInput.Text = "btnmnuShZenkiZenZenkiInput"
        Me.btnmnuShZenkiZenZenkiInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuShShohyoHozonchoOutput
        '
        Appearance9.TextHAlignAsString = "Left"
        Me.btnmnuShShohyoHozonchoOutput.Appearance = Appearance9
        Me.btnmnuShShohyoHozonchoOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuShShohyoHozonchoOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuShShohyoHozonchoOutput.ExecuteEnterClick = False
        Me.btnmnuShShohyoHozonchoOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuShShohyoHozonchoOutput.Location = New System.Drawing.Point(8, 70)
        Me.btnmnuShShohyoHozonchoOutput.MenuID = "mnuShShohyoHozonchoOutput"
        Me.btnmnuShShohyoHozonchoOutput.MenuNumber = "42"
        Me.btnmnuShShohyoHozonchoOutput.Name = "btnmnuShShohyoHozonchoOutput"
        Me.btnmnuShShohyoHozonchoOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuShShohyoHozonchoOutput.TabIndex = 2
        Me.btnmnuShShohyoHozonchoOutput.Text = "btnmnuShShohyoHozonchoOutput"
        Me.btnmnuShShohyoHozonchoOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuShZeigakuOutput
        '
        Appearance18.TextHAlignAsString = "Left"
        Me.btnmnuShZeigakuOutput.Appearance = Appearance18
        Me.btnmnuShZeigakuOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuShZeigakuOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuShZeigakuOutput.ExecuteEnterClick = False
        Me.btnmnuShZeigakuOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuShZeigakuOutput.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuShZeigakuOutput.MenuID = "mnuShZeigakuOutput"
        Me.btnmnuShZeigakuOutput.MenuNumber = "41"
        Me.btnmnuShZeigakuOutput.Name = "btnmnuShZeigakuOutput"
        Me.btnmnuShZeigakuOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuShZeigakuOutput.TabIndex = 1
        Me.btnmnuShZeigakuOutput.Text = "btnmnuShZeigakuOutput"
        Me.btnmnuShZeigakuOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblEtc
        '
        Appearance25.ImageBackground = CType(resources.GetObject("Appearance19.ImageBackground"), System.Drawing.Image)
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblEtc.Appearance = Appearance25
        Me.lblEtc.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEtc.Location = New System.Drawing.Point(0, 2)
        Me.lblEtc.Name = "lblEtc"
        Me.lblEtc.Size = New System.Drawing.Size(280, 38)
        Me.lblEtc.TabIndex = 0
        Me.lblEtc.Text = "その他資料出力"
        '
        'JalnorexGroupBox1
        '
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.JalnorexGroupBox1.ContentAreaAppearance = Appearance13
        Me.JalnorexGroupBox1.Controls.Add(Me.btnmnuShTeiOut)
        Me.JalnorexGroupBox1.Controls.Add(Me.btnmnuShNofushoInput)
        Me.JalnorexGroupBox1.Controls.Add(Me.lblTeishutsu)
        Appearance14.ForeColor = System.Drawing.Color.Blue
        Me.JalnorexGroupBox1.HeaderAppearance = Appearance14
        Me.JalnorexGroupBox1.Location = New System.Drawing.Point(304, 214)
        Me.JalnorexGroupBox1.Name = "JalnorexGroupBox1"
        Me.JalnorexGroupBox1.Size = New System.Drawing.Size(280, 106)
        Me.JalnorexGroupBox1.TabIndex = 4
        '
        'btnmnuShTeiOut
        '
        Appearance19.TextHAlignAsString = "Left"
        Me.btnmnuShTeiOut.Appearance = Appearance19
        Me.btnmnuShTeiOut.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuShTeiOut.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuShTeiOut.ExecuteEnterClick = False
        Me.btnmnuShTeiOut.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuShTeiOut.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuShTeiOut.MenuID = "mnuShTeiOut"
        Me.btnmnuShTeiOut.MenuNumber = "61"
        Me.btnmnuShTeiOut.Name = "btnmnuShTeiOut"
        Me.btnmnuShTeiOut.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuShTeiOut.TabIndex = 1
        Me.btnmnuShTeiOut.Text = "btnmnuShTeiOut"
        Me.btnmnuShTeiOut.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuShNofushoInput
        '
        Appearance20.TextHAlignAsString = "Left"
        Me.btnmnuShNofushoInput.Appearance = Appearance20
        Me.btnmnuShNofushoInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuShNofushoInput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuShNofushoInput.ExecuteEnterClick = False
        Me.btnmnuShNofushoInput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuShNofushoInput.Location = New System.Drawing.Point(8, 70)
        Me.btnmnuShNofushoInput.MenuID = "mnuShNofushoInput"
        Me.btnmnuShNofushoInput.MenuNumber = "62"
        Me.btnmnuShNofushoInput.Name = "btnmnuShNofushoInput"
        Me.btnmnuShNofushoInput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuShNofushoInput.TabIndex = 2
        Me.btnmnuShNofushoInput.Text = "btnmnuShNofushoInput"
        Me.btnmnuShNofushoInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblTeishutsu
        '
        Appearance26.ImageBackground = CType(resources.GetObject("Appearance24.ImageBackground"), System.Drawing.Image)
        Appearance26.TextHAlignAsString = "Center"
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblTeishutsu.Appearance = Appearance26
        Me.lblTeishutsu.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTeishutsu.Location = New System.Drawing.Point(0, 2)
        Me.lblTeishutsu.Name = "lblTeishutsu"
        Me.lblTeishutsu.Size = New System.Drawing.Size(280, 38)
        Me.lblTeishutsu.TabIndex = 0
        Me.lblTeishutsu.Text = "提出資料出力"
        '
        'gpbShohizeiSimulation
        '
        Appearance28.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbShohizeiSimulation.ContentAreaAppearance = Appearance28
        Me.gpbShohizeiSimulation.Controls.Add(Me.btnmnuShKeisanHohoBetsuOutput)
        Me.gpbShohizeiSimulation.Controls.Add(Me.btnmnuShYosokuhyoOutput)
        Me.gpbShohizeiSimulation.Controls.Add(Me.lblShohizeiSimulation)
        Appearance29.ForeColor = System.Drawing.Color.Blue
        Me.gpbShohizeiSimulation.HeaderAppearance = Appearance29
        Me.gpbShohizeiSimulation.Location = New System.Drawing.Point(304, 322)
        Me.gpbShohizeiSimulation.Name = "gpbShohizeiSimulation"
        Me.gpbShohizeiSimulation.Size = New System.Drawing.Size(280, 106)
        Me.gpbShohizeiSimulation.TabIndex = 7
        '
        'btnmnuShKeisanHohoBetsuOutput
        '
        Appearance21.TextHAlignAsString = "Left"
        Me.btnmnuShKeisanHohoBetsuOutput.Appearance = Appearance21
        Me.btnmnuShKeisanHohoBetsuOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuShKeisanHohoBetsuOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuShKeisanHohoBetsuOutput.ExecuteEnterClick = False
        Me.btnmnuShKeisanHohoBetsuOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuShKeisanHohoBetsuOutput.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuShKeisanHohoBetsuOutput.MenuID = "mnuShKeisanHohoBetsuOutput"
        Me.btnmnuShKeisanHohoBetsuOutput.MenuNumber = "71"
        Me.btnmnuShKeisanHohoBetsuOutput.Name = "btnmnuShKeisanHohoBetsuOutput"
        Me.btnmnuShKeisanHohoBetsuOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuShKeisanHohoBetsuOutput.TabIndex = 1
        Me.btnmnuShKeisanHohoBetsuOutput.Text = "btnmnuShKeisanHohoBetsuOutput"
        Me.btnmnuShKeisanHohoBetsuOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuShYosokuhyoOutput
        '
        Appearance22.TextHAlignAsString = "Left"
        Me.btnmnuShYosokuhyoOutput.Appearance = Appearance22
        Me.btnmnuShYosokuhyoOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuShYosokuhyoOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuShYosokuhyoOutput.ExecuteEnterClick = False
        Me.btnmnuShYosokuhyoOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuShYosokuhyoOutput.Location = New System.Drawing.Point(8, 70)
        Me.btnmnuShYosokuhyoOutput.MenuID = "mnuShYosokuhyoOutput"
        Me.btnmnuShYosokuhyoOutput.MenuNumber = "72"
        Me.btnmnuShYosokuhyoOutput.Name = "btnmnuShYosokuhyoOutput"
        Me.btnmnuShYosokuhyoOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuShYosokuhyoOutput.TabIndex = 2
        Me.btnmnuShYosokuhyoOutput.Text = "btnmnuShYosokuhyoOutput"
        Me.btnmnuShYosokuhyoOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblShohizeiSimulation
        '
        Appearance27.ImageBackground = CType(resources.GetObject("Appearance29.ImageBackground"), System.Drawing.Image)
        Appearance27.TextHAlignAsString = "Center"
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblShohizeiSimulation.Appearance = Appearance27
        Me.lblShohizeiSimulation.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohizeiSimulation.Location = New System.Drawing.Point(0, 2)
        Me.lblShohizeiSimulation.Name = "lblShohizeiSimulation"
        Me.lblShohizeiSimulation.Size = New System.Drawing.Size(280, 38)
        Me.lblShohizeiSimulation.TabIndex = 0
        Me.lblShohizeiSimulation.Text = "消費税シミュレーション"
        '
        'ZaiFwMenuPageShohizeiKanri
        '
        Me.Controls.Add(Me.gpbShohizeiSimulation)
        Me.Controls.Add(Me.gpbShohizei)
        Me.Controls.Add(Me.gpbShinkokushoInput)
        Me.Controls.Add(Me.gpbEtc)
        Me.Controls.Add(Me.JalnorexGroupBox1)
        Me.Name = "ZaiFwMenuPageShohizeiKanri"
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.JalnorexGroupBox1, 0)
        Me.Controls.SetChildIndex(Me.gpbEtc, 0)
        Me.Controls.SetChildIndex(Me.gpbShinkokushoInput, 0)
        Me.Controls.SetChildIndex(Me.gpbShohizei, 0)
        Me.Controls.SetChildIndex(Me.gpbShohizeiSimulation, 0)
        CType(Me.gpbShohizei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShohizei.ResumeLayout(False)
        CType(Me.gpbShinkokushoInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShinkokushoInput.ResumeLayout(False)
        CType(Me.gpbEtc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbEtc.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JalnorexGroupBox1.ResumeLayout(False)
        CType(Me.gpbShohizeiSimulation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShohizeiSimulation.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gpbShohizei As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblShohizei As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents gpbShinkokushoInput As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblShinkokushoInput As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents gpbEtc As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblEtc As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexGroupBox1 As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblTeishutsu As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents btnmnuShJigyokubunbetsuOutput As ZaiFwMenuButton
    Friend WithEvents btnmnuShKeisanOutput As ZaiFwMenuButton
    Friend WithEvents btnmnuShKamokuOutput As ZaiFwMenuButton
    Friend WithEvents btnmnuShKentouInput As ZaiFwMenuButton
    Friend WithEvents btnmnuShTodokedeInput As ZaiFwMenuButton
    Friend WithEvents btnmnuShKikanShitei As ZaiFwMenuButton
    Friend WithEvents btnmnuShZenkiZenZenkiInput As ZaiFwMenuButton
    Friend WithEvents btnmnuShShohyoHozonchoOutput As ZaiFwMenuButton
    Friend WithEvents btnmnuShZeigakuOutput As ZaiFwMenuButton
    Friend WithEvents btnmnuShTeiOut As ZaiFwMenuButton
    Friend WithEvents btnmnuShNofushoInput As ZaiFwMenuButton
    Friend WithEvents btnmnuShYoshikiSelect As ZaiFwMenuButton
    Friend WithEvents btnmnuShKamokuShukeihyoOutput As ZaiFwMenuButton
    Friend WithEvents gpbShohizeiSimulation As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblShohizeiSimulation As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents btnmnuShKeisanHohoBetsuOutput As ZaiFwMenuButton
    Friend WithEvents btnmnuShYosokuhyoOutput As ZaiFwMenuButton

End Class
