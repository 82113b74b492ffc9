<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZaiFwMenuPageUser
    Inherits ZaiFwMenuPageBase

    'Form はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents gpbJizen As Framework.UI.JalnorexGroupBox
    Friend WithEvents btnmnuUser65 As ZaiFwMenuButton
    Friend WithEvents btnmnuUser64 As ZaiFwMenuButton
    Friend WithEvents btnmnuUser63 As ZaiFwMenuButton
    Friend WithEvents btnmnuUser62 As ZaiFwMenuButton
    Friend WithEvents btnmnuUser61 As ZaiFwMenuButton
    Friend WithEvents btnmnuUser60 As ZaiFwMenuButton
    Friend WithEvents btnmnuUser59 As ZaiFwMenuButton
    Friend WithEvents btnmnuUser58 As ZaiFwMenuButton
    Friend WithEvents btnmnuUser57 As ZaiFwMenuButton
    Friend WithEvents btnmnuUser56 As ZaiFwMenuButton
    Friend WithEvents btnmnuUser55 As ZaiFwMenuButton
    Friend WithEvents btnmnuUser54 As ZaiFwMenuButton
    Friend WithEvents btnmnuUser53 As ZaiFwMenuButton
    Friend WithEvents btnmnuUser52 As ZaiFwMenuButton
    Friend WithEvents btnmnuUser51 As ZaiFwMenuButton
    Friend WithEvents btnmnuUser45 As ZaiFwMenuButton
    Friend WithEvents btnmnuUser44 As ZaiFwMenuButton
    Friend WithEvents btnmnuUser43 As ZaiFwMenuButton
    Friend WithEvents btnmnuUser42 As ZaiFwMenuButton
    Friend WithEvents btnmnuUser41 As ZaiFwMenuButton
    Friend WithEvents btnmnuUser40 As ZaiFwMenuButton
    Friend WithEvents btnmnuUser39 As ZaiFwMenuButton
    Friend WithEvents btnmnuUser38 As ZaiFwMenuButton
    Friend WithEvents btnmnuUser37 As ZaiFwMenuButton
    Friend WithEvents btnmnuUser36 As ZaiFwMenuButton
    Friend WithEvents btnmnuUser35 As ZaiFwMenuButton
    Friend WithEvents btnmnuUser34 As ZaiFwMenuButton
    Friend WithEvents btnmnuUser33 As ZaiFwMenuButton
    Friend WithEvents btnmnuUser32 As ZaiFwMenuButton
    Friend WithEvents btnmnuUser31 As ZaiFwMenuButton

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.gpbJizen = New Framework.UI.JalnorexGroupBox
        Me.btnmnuUser65 = New ZaiFwMenuButton(Me.components)
        Me.btnmnuUser64 = New ZaiFwMenuButton(Me.components)
        Me.btnmnuUser63 = New ZaiFwMenuButton(Me.components)
        Me.btnmnuUser62 = New ZaiFwMenuButton(Me.components)
        Me.btnmnuUser61 = New ZaiFwMenuButton(Me.components)
        Me.btnmnuUser60 = New ZaiFwMenuButton(Me.components)
        Me.btnmnuUser59 = New ZaiFwMenuButton(Me.components)
        Me.btnmnuUser58 = New ZaiFwMenuButton(Me.components)
        Me.btnmnuUser57 = New ZaiFwMenuButton(Me.components)
        Me.btnmnuUser56 = New ZaiFwMenuButton(Me.components)
        Me.btnmnuUser55 = New ZaiFwMenuButton(Me.components)
        Me.btnmnuUser54 = New ZaiFwMenuButton(Me.components)
        Me.btnmnuUser53 = New ZaiFwMenuButton(Me.components)
        Me.btnmnuUser52 = New ZaiFwMenuButton(Me.components)
        Me.btnmnuUser51 = New ZaiFwMenuButton(Me.components)
        Me.btnmnuUser45 = New ZaiFwMenuButton(Me.components)
        Me.btnmnuUser44 = New ZaiFwMenuButton(Me.components)
        Me.btnmnuUser43 = New ZaiFwMenuButton(Me.components)
        Me.btnmnuUser42 = New ZaiFwMenuButton(Me.components)
        Me.btnmnuUser41 = New ZaiFwMenuButton(Me.components)
        Me.btnmnuUser40 = New ZaiFwMenuButton(Me.components)
        Me.btnmnuUser39 = New ZaiFwMenuButton(Me.components)
        Me.btnmnuUser38 = New ZaiFwMenuButton(Me.components)
        Me.btnmnuUser37 = New ZaiFwMenuButton(Me.components)
        Me.btnmnuUser36 = New ZaiFwMenuButton(Me.components)
        Me.btnmnuUser35 = New ZaiFwMenuButton(Me.components)
        Me.btnmnuUser34 = New ZaiFwMenuButton(Me.components)
        Me.btnmnuUser33 = New ZaiFwMenuButton(Me.components)
        Me.btnmnuUser32 = New ZaiFwMenuButton(Me.components)
        Me.btnmnuUser31 = New ZaiFwMenuButton(Me.components)
        CType(Me.gpbJizen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbJizen.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "ユーザ設定メニュー"
        '
        'gpbJizen
        '
        Appearance49.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbJizen.ContentAreaAppearance = Appearance49
        Me.gpbJizen.Controls.Add(Me.btnmnuUser65)
        Me.gpbJizen.Controls.Add(Me.btnmnuUser64)
        Me.gpbJizen.Controls.Add(Me.btnmnuUser63)
        Me.gpbJizen.Controls.Add(Me.btnmnuUser62)
        Me.gpbJizen.Controls.Add(Me.btnmnuUser61)
        Me.gpbJizen.Controls.Add(Me.btnmnuUser60)
        Me.gpbJizen.Controls.Add(Me.btnmnuUser59)
        Me.gpbJizen.Controls.Add(Me.btnmnuUser58)
        Me.gpbJizen.Controls.Add(Me.btnmnuUser57)
        Me.gpbJizen.Controls.Add(Me.btnmnuUser56)
        Me.gpbJizen.Controls.Add(Me.btnmnuUser55)
        Me.gpbJizen.Controls.Add(Me.btnmnuUser54)
        Me.gpbJizen.Controls.Add(Me.btnmnuUser53)
        Me.gpbJizen.Controls.Add(Me.btnmnuUser52)
        Me.gpbJizen.Controls.Add(Me.btnmnuUser51)
        Me.gpbJizen.Controls.Add(Me.btnmnuUser45)
        Me.gpbJizen.Controls.Add(Me.btnmnuUser44)
        Me.gpbJizen.Controls.Add(Me.btnmnuUser43)
        Me.gpbJizen.Controls.Add(Me.btnmnuUser42)
        Me.gpbJizen.Controls.Add(Me.btnmnuUser41)
        Me.gpbJizen.Controls.Add(Me.btnmnuUser40)
        Me.gpbJizen.Controls.Add(Me.btnmnuUser39)
        Me.gpbJizen.Controls.Add(Me.btnmnuUser38)
        Me.gpbJizen.Controls.Add(Me.btnmnuUser37)
        Me.gpbJizen.Controls.Add(Me.btnmnuUser36)
        Me.gpbJizen.Controls.Add(Me.btnmnuUser35)
        Me.gpbJizen.Controls.Add(Me.btnmnuUser34)
        Me.gpbJizen.Controls.Add(Me.btnmnuUser33)
        Me.gpbJizen.Controls.Add(Me.btnmnuUser32)
        Me.gpbJizen.Controls.Add(Me.btnmnuUser31)
        Appearance26.ForeColor = System.Drawing.Color.Blue
        Me.gpbJizen.HeaderAppearance = Appearance26
        Me.gpbJizen.Location = New System.Drawing.Point(8, 40)
        Me.gpbJizen.Name = "gpbJizen"
        Me.gpbJizen.Size = New System.Drawing.Size(576, 404)
        Me.gpbJizen.TabIndex = 1
        '
        'btnmnuUser65
        '
        Appearance57.TextHAlignAsString = "Left"
        Me.btnmnuUser65.Appearance = Appearance57
        Me.btnmnuUser65.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuUser65.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.btnmnuUser65.ExecuteEnterClick = False
        Me.btnmnuUser65.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuUser65.Location = New System.Drawing.Point(304, 372)
        Me.btnmnuUser65.MenuNumber = "65"
        Me.btnmnuUser65.Name = "btnmnuUser65"
        Me.btnmnuUser65.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuUser65.TabIndex = 29
        Me.btnmnuUser65.Text = "65"
        Me.btnmnuUser65.UseHotTracking = Infragistics.Win.DefaultableBoolean.True
        '
        'btnmnuUser64
        '
        Appearance54.TextHAlignAsString = "Left"
        Me.btnmnuUser64.Appearance = Appearance54
        Me.btnmnuUser64.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuUser64.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.btnmnuUser64.ExecuteEnterClick = False
        Me.btnmnuUser64.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuUser64.Location = New System.Drawing.Point(304, 346)
        Me.btnmnuUser64.MenuNumber = "64"
        Me.btnmnuUser64.Name = "btnmnuUser64"
        Me.btnmnuUser64.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuUser64.TabIndex = 28
        Me.btnmnuUser64.Text = "64"
        Me.btnmnuUser64.UseHotTracking = Infragistics.Win.DefaultableBoolean.True
        '
        'btnmnuUser63
        '
        Appearance83.TextHAlignAsString = "Left"
        Me.btnmnuUser63.Appearance = Appearance83
        Me.btnmnuUser63.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuUser63.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.btnmnuUser63.ExecuteEnterClick = False
        Me.btnmnuUser63.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuUser63.Location = New System.Drawing.Point(304, 320)
        Me.btnmnuUser63.MenuNumber = "63"
        Me.btnmnuUser63.Name = "btnmnuUser63"
        Me.btnmnuUser63.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuUser63.TabIndex = 27
        Me.btnmnuUser63.Text = "63"
        Me.btnmnuUser63.UseHotTracking = Infragistics.Win.DefaultableBoolean.True
        '
        'btnmnuUser62
        '
        Appearance63.TextHAlignAsString = "Left"
        Me.btnmnuUser62.Appearance = Appearance63
        Me.btnmnuUser62.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuUser62.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.btnmnuUser62.ExecuteEnterClick = False
        Me.btnmnuUser62.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuUser62.Location = New System.Drawing.Point(304, 294)
        Me.btnmnuUser62.MenuNumber = "62"
        Me.btnmnuUser62.Name = "btnmnuUser62"
        Me.btnmnuUser62.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuUser62.TabIndex = 26
        Me.btnmnuUser62.Text = "62"
        Me.btnmnuUser62.UseHotTracking = Infragistics.Win.DefaultableBoolean.True
        '
        'btnmnuUser61
        '
        Appearance1.TextHAlignAsString = "Left"
        Me.btnmnuUser61.Appearance = Appearance1
        Me.btnmnuUser61.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuUser61.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.btnmnuUser61.ExecuteEnterClick = False
        Me.btnmnuUser61.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuUser61.Location = New System.Drawing.Point(304, 268)
        Me.btnmnuUser61.MenuNumber = "61"
        Me.btnmnuUser61.Name = "btnmnuUser61"
        Me.btnmnuUser61.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuUser61.TabIndex = 25
        Me.btnmnuUser61.Text = "61"
        Me.btnmnuUser61.UseHotTracking = Infragistics.Win.DefaultableBoolean.True
        '
        'btnmnuUser60
        '
        Appearance2.TextHAlignAsString = "Left"
        Me.btnmnuUser60.Appearance = Appearance2
        Me.btnmnuUser60.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuUser60.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.btnmnuUser60.ExecuteEnterClick = False
        Me.btnmnuUser60.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuUser60.Location = New System.Drawing.Point(304, 242)
        Me.btnmnuUser60.MenuNumber = "60"
        Me.btnmnuUser60.Name = "btnmnuUser60"
        Me.btnmnuUser60.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuUser60.TabIndex = 24
        Me.btnmnuUser60.Text = "60"
        Me.btnmnuUser60.UseHotTracking = Infragistics.Win.DefaultableBoolean.True
        '
        'btnmnuUser59
        '
        Appearance5.TextHAlignAsString = "Left"
        Me.btnmnuUser59.Appearance = Appearance5
        Me.btnmnuUser59.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuUser59.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.btnmnuUser59.ExecuteEnterClick = False
        Me.btnmnuUser59.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuUser59.Location = New System.Drawing.Point(304, 216)
        Me.btnmnuUser59.MenuNumber = "59"
        Me.btnmnuUser59.Name = "btnmnuUser59"
        Me.btnmnuUser59.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuUser59.TabIndex = 23
        Me.btnmnuUser59.Text = "59"
        Me.btnmnuUser59.UseHotTracking = Infragistics.Win.DefaultableBoolean.True
        '
        'btnmnuUser58
        '
        Appearance6.TextHAlignAsString = "Left"
        Me.btnmnuUser58.Appearance = Appearance6
        Me.btnmnuUser58.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuUser58.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.btnmnuUser58.ExecuteEnterClick = False
        Me.btnmnuUser58.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuUser58.Location = New System.Drawing.Point(304, 190)
        Me.btnmnuUser58.MenuNumber = "58"
        Me.btnmnuUser58.Name = "btnmnuUser58"
        Me.btnmnuUser58.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuUser58.TabIndex = 22
        Me.btnmnuUser58.Text = "58"
        Me.btnmnuUser58.UseHotTracking = Infragistics.Win.DefaultableBoolean.True
        '
        'btnmnuUser57
        '
        Appearance3.TextHAlignAsString = "Left"
        Me.btnmnuUser57.Appearance = Appearance3
        Me.btnmnuUser57.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuUser57.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.btnmnuUser57.ExecuteEnterClick = False
        Me.btnmnuUser57.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuUser57.Location = New System.Drawing.Point(304, 164)
        Me.btnmnuUser57.MenuNumber = "57"
        Me.btnmnuUser57.Name = "btnmnuUser57"
        Me.btnmnuUser57.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuUser57.TabIndex = 21
        Me.btnmnuUser57.Text = "57"
        Me.btnmnuUser57.UseHotTracking = Infragistics.Win.DefaultableBoolean.True
        '
        'btnmnuUser56
        '
        Appearance12.TextHAlignAsString = "Left"
        Me.btnmnuUser56.Appearance = Appearance12
        Me.btnmnuUser56.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuUser56.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.btnmnuUser56.ExecuteEnterClick = False
        Me.btnmnuUser56.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuUser56.Location = New System.Drawing.Point(304, 138)
        Me.btnmnuUser56.MenuNumber = "56"
        Me.btnmnuUser56.Name = "btnmnuUser56"
        Me.btnmnuUser56.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuUser56.TabIndex = 20
        Me.btnmnuUser56.Text = "56"
        Me.btnmnuUser56.UseHotTracking = Infragistics.Win.DefaultableBoolean.True
        '
        'btnmnuUser55
        '
        Appearance7.TextHAlignAsString = "Left"
        Me.btnmnuUser55.Appearance = Appearance7
        Me.btnmnuUser55.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuUser55.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.btnmnuUser55.ExecuteEnterClick = False
        Me.btnmnuUser55.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuUser55.Location = New System.Drawing.Point(304, 112)
        Me.btnmnuUser55.MenuNumber = "55"
        Me.btnmnuUser55.Name = "btnmnuUser55"
        Me.btnmnuUser55.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuUser55.TabIndex = 19
        Me.btnmnuUser55.Text = "55"
        Me.btnmnuUser55.UseHotTracking = Infragistics.Win.DefaultableBoolean.True
        '
        'btnmnuUser54
        '
        Appearance4.TextHAlignAsString = "Left"
        Me.btnmnuUser54.Appearance = Appearance4
        Me.btnmnuUser54.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuUser54.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.btnmnuUser54.ExecuteEnterClick = False
        Me.btnmnuUser54.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuUser54.Location = New System.Drawing.Point(304, 86)
        Me.btnmnuUser54.MenuNumber = "54"
        Me.btnmnuUser54.Name = "btnmnuUser54"
        Me.btnmnuUser54.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuUser54.TabIndex = 18
        Me.btnmnuUser54.Text = "54"
        Me.btnmnuUser54.UseHotTracking = Infragistics.Win.DefaultableBoolean.True
        '
        'btnmnuUser53
        '
        Appearance15.TextHAlignAsString = "Left"
        Me.btnmnuUser53.Appearance = Appearance15
        Me.btnmnuUser53.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuUser53.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.btnmnuUser53.ExecuteEnterClick = False
        Me.btnmnuUser53.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuUser53.Location = New System.Drawing.Point(304, 60)
        Me.btnmnuUser53.MenuNumber = "53"
        Me.btnmnuUser53.Name = "btnmnuUser53"
        Me.btnmnuUser53.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuUser53.TabIndex = 17
        Me.btnmnuUser53.Text = "53"
        Me.btnmnuUser53.UseHotTracking = Infragistics.Win.DefaultableBoolean.True
        '
        'btnmnuUser52
        '
        Appearance10.TextHAlignAsString = "Left"
        Me.btnmnuUser52.Appearance = Appearance10
        Me.btnmnuUser52.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuUser52.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.btnmnuUser52.ExecuteEnterClick = False
        Me.btnmnuUser52.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuUser52.Location = New System.Drawing.Point(304, 34)
        Me.btnmnuUser52.MenuNumber = "52"
        Me.btnmnuUser52.Name = "btnmnuUser52"
        Me.btnmnuUser52.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuUser52.TabIndex = 16
        Me.btnmnuUser52.Text = "52"
        Me.btnmnuUser52.UseHotTracking = Infragistics.Win.DefaultableBoolean.True
        '
        'btnmnuUser51
        '
        Appearance8.TextHAlignAsString = "Left"
        Me.btnmnuUser51.Appearance = Appearance8
        Me.btnmnuUser51.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuUser51.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.btnmnuUser51.ExecuteEnterClick = False
        Me.btnmnuUser51.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuUser51.Location = New System.Drawing.Point(304, 8)
        Me.btnmnuUser51.MenuNumber = "51"
        Me.btnmnuUser51.Name = "btnmnuUser51"
        Me.btnmnuUser51.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuUser51.TabIndex = 15
        Me.btnmnuUser51.Text = "51"
        Me.btnmnuUser51.UseHotTracking = Infragistics.Win.DefaultableBoolean.True
        '
        'btnmnuUser45
        '
        Appearance13.TextHAlignAsString = "Left"
        Me.btnmnuUser45.Appearance = Appearance13
        Me.btnmnuUser45.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuUser45.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.btnmnuUser45.ExecuteEnterClick = False
        Me.btnmnuUser45.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuUser45.Location = New System.Drawing.Point(8, 372)
        Me.btnmnuUser45.MenuNumber = "45"
        Me.btnmnuUser45.Name = "btnmnuUser45"
        Me.btnmnuUser45.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuUser45.TabIndex = 14
        Me.btnmnuUser45.Text = "45"
        Me.btnmnuUser45.UseHotTracking = Infragistics.Win.DefaultableBoolean.True
        '
        'btnmnuUser44
        '
        Appearance14.TextHAlignAsString = "Left"
        Me.btnmnuUser44.Appearance = Appearance14
        Me.btnmnuUser44.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuUser44.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.btnmnuUser44.ExecuteEnterClick = False
        Me.btnmnuUser44.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuUser44.Location = New System.Drawing.Point(8, 346)
        Me.btnmnuUser44.MenuNumber = "44"
        Me.btnmnuUser44.Name = "btnmnuUser44"
        Me.btnmnuUser44.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuUser44.TabIndex = 13
        Me.btnmnuUser44.Text = "44"
        Me.btnmnuUser44.UseHotTracking = Infragistics.Win.DefaultableBoolean.True
        '
        'btnmnuUser43
        '
        Appearance9.TextHAlignAsString = "Left"
        Me.btnmnuUser43.Appearance = Appearance9
        Me.btnmnuUser43.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuUser43.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.btnmnuUser43.ExecuteEnterClick = False
        Me.btnmnuUser43.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuUser43.Location = New System.Drawing.Point(8, 320)
        Me.btnmnuUser43.MenuNumber = "43"
        Me.btnmnuUser43.Name = "btnmnuUser43"
        Me.btnmnuUser43.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuUser43.TabIndex = 12
        Me.btnmnuUser43.Text = "43"
        Me.btnmnuUser43.UseHotTracking = Infragistics.Win.DefaultableBoolean.True
        '
        'btnmnuUser42
        '
        Appearance16.TextHAlignAsString = "Left"
        Me.btnmnuUser42.Appearance = Appearance16
        Me.btnmnuUser42.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuUser42.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.btnmnuUser42.ExecuteEnterClick = False
        Me.btnmnuUser42.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuUser42.Location = New System.Drawing.Point(8, 294)
        Me.btnmnuUser42.MenuNumber = "42"
        Me.btnmnuUser42.Name = "btnmnuUser42"
        Me.btnmnuUser42.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuUser42.TabIndex = 11
        Me.btnmnuUser42.Text = "42"
        Me.btnmnuUser42.UseHotTracking = Infragistics.Win.DefaultableBoolean.True
        '
        'btnmnuUser41
        '
        Appearance17.TextHAlignAsString = "Left"
        Me.btnmnuUser41.Appearance = Appearance17
        Me.btnmnuUser41.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuUser41.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.btnmnuUser41.ExecuteEnterClick = False
        Me.btnmnuUser41.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuUser41.Location = New System.Drawing.Point(8, 268)
        Me.btnmnuUser41.MenuNumber = "41"
        Me.btnmnuUser41.Name = "btnmnuUser41"
        Me.btnmnuUser41.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuUser41.TabIndex = 10
        Me.btnmnuUser41.Text = "41"
        Me.btnmnuUser41.UseHotTracking = Infragistics.Win.DefaultableBoolean.True
        '
        'btnmnuUser40
        '
        Appearance18.TextHAlignAsString = "Left"
        Me.btnmnuUser40.Appearance = Appearance18
        Me.btnmnuUser40.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuUser40.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.btnmnuUser40.ExecuteEnterClick = False
        Me.btnmnuUser40.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuUser40.Location = New System.Drawing.Point(8, 242)
        Me.btnmnuUser40.MenuNumber = "40"
        Me.btnmnuUser40.Name = "btnmnuUser40"
        Me.btnmnuUser40.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuUser40.TabIndex = 9
        Me.btnmnuUser40.Text = "40"
        Me.btnmnuUser40.UseHotTracking = Infragistics.Win.DefaultableBoolean.True
        '
        'btnmnuUser39
        '
        Appearance19.TextHAlignAsString = "Left"
        Me.btnmnuUser39.Appearance = Appearance19
        Me.btnmnuUser39.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuUser39.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.btnmnuUser39.ExecuteEnterClick = False
        Me.btnmnuUser39.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuUser39.Location = New System.Drawing.Point(8, 216)
        Me.btnmnuUser39.MenuNumber = "39"
        Me.btnmnuUser39.Name = "btnmnuUser39"
        Me.btnmnuUser39.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuUser39.TabIndex = 8
        Me.btnmnuUser39.Text = "39"
        Me.btnmnuUser39.UseHotTracking = Infragistics.Win.DefaultableBoolean.True
        '
        'btnmnuUser38
        '
        Appearance20.TextHAlignAsString = "Left"
        Me.btnmnuUser38.Appearance = Appearance20
        Me.btnmnuUser38.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuUser38.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.btnmnuUser38.ExecuteEnterClick = False
        Me.btnmnuUser38.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuUser38.Location = New System.Drawing.Point(8, 190)
        Me.btnmnuUser38.MenuNumber = "38"
        Me.btnmnuUser38.Name = "btnmnuUser38"
        Me.btnmnuUser38.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuUser38.TabIndex = 7
        Me.btnmnuUser38.Text = "38"
        Me.btnmnuUser38.UseHotTracking = Infragistics.Win.DefaultableBoolean.True
        '
        'btnmnuUser37
        '
        Appearance21.TextHAlignAsString = "Left"
        Me.btnmnuUser37.Appearance = Appearance21
        Me.btnmnuUser37.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuUser37.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.btnmnuUser37.ExecuteEnterClick = False
        Me.btnmnuUser37.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuUser37.Location = New System.Drawing.Point(8, 164)
        Me.btnmnuUser37.MenuNumber = "37"
        Me.btnmnuUser37.Name = "btnmnuUser37"
        Me.btnmnuUser37.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuUser37.TabIndex = 6
        Me.btnmnuUser37.Text = "37"
        Me.btnmnuUser37.UseHotTracking = Infragistics.Win.DefaultableBoolean.True
        '
        'btnmnuUser36
        '
        Appearance22.TextHAlignAsString = "Left"
        Me.btnmnuUser36.Appearance = Appearance22
        Me.btnmnuUser36.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuUser36.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.btnmnuUser36.ExecuteEnterClick = False
        Me.btnmnuUser36.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuUser36.Location = New System.Drawing.Point(8, 138)
        Me.btnmnuUser36.MenuNumber = "36"
        Me.btnmnuUser36.Name = "btnmnuUser36"
        Me.btnmnuUser36.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuUser36.TabIndex = 5
        Me.btnmnuUser36.Text = "36"
        Me.btnmnuUser36.UseHotTracking = Infragistics.Win.DefaultableBoolean.True
        '
        'btnmnuUser35
        '
        Appearance23.TextHAlignAsString = "Left"
        Me.btnmnuUser35.Appearance = Appearance23
        Me.btnmnuUser35.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuUser35.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.btnmnuUser35.ExecuteEnterClick = False
        Me.btnmnuUser35.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuUser35.Location = New System.Drawing.Point(8, 112)
        Me.btnmnuUser35.MenuNumber = "35"
        Me.btnmnuUser35.Name = "btnmnuUser35"
        Me.btnmnuUser35.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuUser35.TabIndex = 4
        Me.btnmnuUser35.Text = "35"
        Me.btnmnuUser35.UseHotTracking = Infragistics.Win.DefaultableBoolean.True
        '
        'btnmnuUser34
        '
        Appearance24.TextHAlignAsString = "Left"
        Me.btnmnuUser34.Appearance = Appearance24
        Me.btnmnuUser34.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuUser34.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.btnmnuUser34.ExecuteEnterClick = False
        Me.btnmnuUser34.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuUser34.Location = New System.Drawing.Point(8, 86)
        Me.btnmnuUser34.MenuNumber = "34"
        Me.btnmnuUser34.Name = "btnmnuUser34"
        Me.btnmnuUser34.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuUser34.TabIndex = 3
        Me.btnmnuUser34.Text = "34"
        Me.btnmnuUser34.UseHotTracking = Infragistics.Win.DefaultableBoolean.True
        '
        'btnmnuUser33
        '
        Appearance25.TextHAlignAsString = "Left"
        Me.btnmnuUser33.Appearance = Appearance25
        Me.btnmnuUser33.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuUser33.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.btnmnuUser33.ExecuteEnterClick = False
        Me.btnmnuUser33.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuUser33.Location = New System.Drawing.Point(8, 60)
        Me.btnmnuUser33.MenuNumber = "33"
        Me.btnmnuUser33.Name = "btnmnuUser33"
        Me.btnmnuUser33.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuUser33.TabIndex = 2
        Me.btnmnuUser33.Text = "33"
        Me.btnmnuUser33.UseHotTracking = Infragistics.Win.DefaultableBoolean.True
        '
        'btnmnuUser32
        '
        Appearance11.TextHAlignAsString = "Left"
        Me.btnmnuUser32.Appearance = Appearance11
        Me.btnmnuUser32.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuUser32.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.btnmnuUser32.ExecuteEnterClick = False
        Me.btnmnuUser32.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuUser32.Location = New System.Drawing.Point(8, 34)
        Me.btnmnuUser32.MenuNumber = "32"
        Me.btnmnuUser32.Name = "btnmnuUser32"
        Me.btnmnuUser32.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuUser32.TabIndex = 1
        Me.btnmnuUser32.Text = "32"
        Me.btnmnuUser32.UseHotTracking = Infragistics.Win.DefaultableBoolean.True
        '
        'btnmnuUser31
        '
        Appearance50.TextHAlignAsString = "Left"
        Me.btnmnuUser31.Appearance = Appearance50
        Me.btnmnuUser31.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuUser31.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Me.btnmnuUser31.ExecuteEnterClick = False
        Me.btnmnuUser31.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuUser31.Location = New System.Drawing.Point(8, 8)
        Me.btnmnuUser31.MenuNumber = "31"
        Me.btnmnuUser31.Name = "btnmnuUser31"
        Me.btnmnuUser31.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuUser31.TabIndex = 0
        Me.btnmnuUser31.Text = "31"
        Me.btnmnuUser31.UseHotTracking = Infragistics.Win.DefaultableBoolean.True
        '
        'ZaiFwMenuPageUser
        '
        Me.Controls.Add(Me.gpbJizen)
        Me.Name = "ZaiFwMenuPageUser"
        Me.Controls.SetChildIndex(Me.gpbJizen, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        CType(Me.gpbJizen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbJizen.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
