Partial Class ZaiFwMenuPageHojoKanri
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
    Friend WithEvents gpbHojoOutput As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblHojoOutput As Framework.UI.JalnorexLabel
    Friend WithEvents gpbHojoSetting As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblHojoSetting As Framework.UI.JalnorexLabel
    Friend WithEvents btnmnuHjRengetsuOutput As ZaiFwMenuButton
    Friend WithEvents btnmnuHjNenkanShukeiOutput As ZaiFwMenuButton
    Friend WithEvents btnmnuHjHibetsuShukeiOutput As ZaiFwMenuButton
    Friend WithEvents btnmnuHjShukeiOutput As ZaiFwMenuButton
    Friend WithEvents btnmnuMsHojoKamokuInput As ZaiFwMenuButton

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiFwMenuPageHojoKanri))
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.gpbHojoOutput = New Framework.UI.JalnorexGroupBox
        Me.btnmnuHjRengetsuOutput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuHjNenkanShukeiOutput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuHjHibetsuShukeiOutput = New ZaiFwMenuButton(Me.components)
        Me.btnmnuHjShukeiOutput = New ZaiFwMenuButton(Me.components)
        Me.lblHojoOutput = New Framework.UI.JalnorexLabel
        Me.gpbHojoSetting = New Framework.UI.JalnorexGroupBox
        Me.lblHojoSetting = New Framework.UI.JalnorexLabel
        Me.btnmnuMsHojoKamokuInput = New ZaiFwMenuButton(Me.components)
        CType(Me.gpbHojoOutput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHojoOutput.SuspendLayout()
        CType(Me.gpbHojoSetting, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHojoSetting.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "補助管理処理"
        '
        'gpbHojoOutput
        '
        Appearance31.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbHojoOutput.ContentAreaAppearance = Appearance31
        Me.gpbHojoOutput.Controls.Add(Me.btnmnuHjRengetsuOutput)
        Me.gpbHojoOutput.Controls.Add(Me.btnmnuHjNenkanShukeiOutput)
        Me.gpbHojoOutput.Controls.Add(Me.btnmnuHjHibetsuShukeiOutput)
        Me.gpbHojoOutput.Controls.Add(Me.btnmnuHjShukeiOutput)
        Me.gpbHojoOutput.Controls.Add(Me.lblHojoOutput)
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbHojoOutput.HeaderAppearance = Appearance1
        Me.gpbHojoOutput.Location = New System.Drawing.Point(304, 52)
        Me.gpbHojoOutput.Name = "gpbHojoOutput"
        Me.gpbHojoOutput.Size = New System.Drawing.Size(280, 212)
        Me.gpbHojoOutput.TabIndex = 2
        '
        'btnmnuHjRengetsuOutput
        '
        Appearance29.TextHAlignAsString = "Left"
        Me.btnmnuHjRengetsuOutput.Appearance = Appearance29
        Me.btnmnuHjRengetsuOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuHjRengetsuOutput.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPCommandButton
        Me.btnmnuHjRengetsuOutput.ExecuteEnterClick = False
        Me.btnmnuHjRengetsuOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuHjRengetsuOutput.Location = New System.Drawing.Point(8, 122)
        Me.btnmnuHjRengetsuOutput.MenuID = "mnuHjRengetsuOutput"
        Me.btnmnuHjRengetsuOutput.MenuNumber = "54"
        Me.btnmnuHjRengetsuOutput.Name = "btnmnuHjRengetsuOutput"
        Me.btnmnuHjRengetsuOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuHjRengetsuOutput.TabIndex = 4
        Me.btnmnuHjRengetsuOutput.Text = "btnmnuHjRengetsuOutput"
        Me.btnmnuHjRengetsuOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuHjNenkanShukeiOutput
        '
        Appearance3.TextHAlignAsString = "Left"
        Me.btnmnuHjNenkanShukeiOutput.Appearance = Appearance3
        Me.btnmnuHjNenkanShukeiOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuHjNenkanShukeiOutput.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPCommandButton
        Me.btnmnuHjNenkanShukeiOutput.ExecuteEnterClick = False
        Me.btnmnuHjNenkanShukeiOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuHjNenkanShukeiOutput.Location = New System.Drawing.Point(8, 96)
        Me.btnmnuHjNenkanShukeiOutput.MenuID = "mnuHjNenkanShukeiOutput"
        Me.btnmnuHjNenkanShukeiOutput.MenuNumber = "53"
        Me.btnmnuHjNenkanShukeiOutput.Name = "btnmnuHjNenkanShukeiOutput"
        Me.btnmnuHjNenkanShukeiOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuHjNenkanShukeiOutput.TabIndex = 3
        Me.btnmnuHjNenkanShukeiOutput.Text = "btnmnuHjNenkanShukeiOutput"
        Me.btnmnuHjNenkanShukeiOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuHjHibetsuShukeiOutput
        '
        Appearance4.TextHAlignAsString = "Left"
        Me.btnmnuHjHibetsuShukeiOutput.Appearance = Appearance4
        Me.btnmnuHjHibetsuShukeiOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuHjHibetsuShukeiOutput.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPCommandButton
        Me.btnmnuHjHibetsuShukeiOutput.ExecuteEnterClick = False
        Me.btnmnuHjHibetsuShukeiOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuHjHibetsuShukeiOutput.Location = New System.Drawing.Point(8, 70)
        Me.btnmnuHjHibetsuShukeiOutput.MenuID = "mnuHjHibetsuShukeiOutput"
        Me.btnmnuHjHibetsuShukeiOutput.MenuNumber = "52"
        Me.btnmnuHjHibetsuShukeiOutput.Name = "btnmnuHjHibetsuShukeiOutput"
        Me.btnmnuHjHibetsuShukeiOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuHjHibetsuShukeiOutput.TabIndex = 2
        Me.btnmnuHjHibetsuShukeiOutput.Text = "btnmnuHjHibetsuShukeiOutput"
        Me.btnmnuHjHibetsuShukeiOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuHjShukeiOutput
        '
        Appearance12.TextHAlignAsString = "Left"
        Me.btnmnuHjShukeiOutput.Appearance = Appearance12
        Me.btnmnuHjShukeiOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuHjShukeiOutput.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPCommandButton
        Me.btnmnuHjShukeiOutput.ExecuteEnterClick = False
        Me.btnmnuHjShukeiOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuHjShukeiOutput.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuHjShukeiOutput.MenuID = "mnuHjShukeiOutput"
        Me.btnmnuHjShukeiOutput.MenuNumber = "51"
        Me.btnmnuHjShukeiOutput.Name = "btnmnuHjShukeiOutput"
        Me.btnmnuHjShukeiOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuHjShukeiOutput.TabIndex = 1
        Me.btnmnuHjShukeiOutput.Text = "btnmnuHjShukeiOutput"
        Me.btnmnuHjShukeiOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblHojoOutput
        '
        Appearance6.ImageBackground = CType(resources.GetObject("Appearance6.ImageBackground"), System.Drawing.Image)
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblHojoOutput.Appearance = Appearance6
        Me.lblHojoOutput.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojoOutput.Location = New System.Drawing.Point(0, 2)
        Me.lblHojoOutput.Name = "lblHojoOutput"
        Me.lblHojoOutput.Size = New System.Drawing.Size(280, 38)
        Me.lblHojoOutput.TabIndex = 0
        Me.lblHojoOutput.Text = "補助管理資料出力"
        '
        'gpbHojoSetting
        '
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbHojoSetting.ContentAreaAppearance = Appearance9
        Me.gpbHojoSetting.Controls.Add(Me.lblHojoSetting)
        Me.gpbHojoSetting.Controls.Add(Me.btnmnuMsHojoKamokuInput)
        Appearance5.ForeColor = System.Drawing.Color.Blue
        Me.gpbHojoSetting.HeaderAppearance = Appearance5
        Me.gpbHojoSetting.Location = New System.Drawing.Point(8, 52)
        Me.gpbHojoSetting.Name = "gpbHojoSetting"
        Me.gpbHojoSetting.Size = New System.Drawing.Size(280, 82)
        Me.gpbHojoSetting.TabIndex = 1
        '
        'lblHojoSetting
        '
        Appearance10.ImageBackground = CType(resources.GetObject("Appearance9.ImageBackground"), System.Drawing.Image)
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblHojoSetting.Appearance = Appearance10
        Me.lblHojoSetting.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojoSetting.Location = New System.Drawing.Point(0, 2)
        Me.lblHojoSetting.Name = "lblHojoSetting"
        Me.lblHojoSetting.Size = New System.Drawing.Size(280, 38)
        Me.lblHojoSetting.TabIndex = 0
        Me.lblHojoSetting.Text = "補助科目設定"
        '
        'btnmnuMsHojoKamokuInput
        '
        Appearance2.TextHAlignAsString = "Left"
        Me.btnmnuMsHojoKamokuInput.Appearance = Appearance2
        Me.btnmnuMsHojoKamokuInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuMsHojoKamokuInput.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPCommandButton
        Me.btnmnuMsHojoKamokuInput.ExecuteEnterClick = False
        Me.btnmnuMsHojoKamokuInput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuMsHojoKamokuInput.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuMsHojoKamokuInput.MenuID = "mnuMsHojoKamokuInput"
        Me.btnmnuMsHojoKamokuInput.MenuNumber = "31"
        Me.btnmnuMsHojoKamokuInput.Name = "btnmnuMsHojoKamokuInput"
        Me.btnmnuMsHojoKamokuInput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuMsHojoKamokuInput.TabIndex = 1
        Me.btnmnuMsHojoKamokuInput.Text = "btnmnuMsHojoKamokuInput"
        Me.btnmnuMsHojoKamokuInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'ZaiFwMenuPageHojoKanri
        '
        Me.Controls.Add(Me.gpbHojoOutput)
        Me.Controls.Add(Me.gpbHojoSetting)
        Me.Name = "ZaiFwMenuPageHojoKanri"
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbHojoSetting, 0)
        Me.Controls.SetChildIndex(Me.gpbHojoOutput, 0)
        CType(Me.gpbHojoOutput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHojoOutput.ResumeLayout(False)
        CType(Me.gpbHojoSetting, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHojoSetting.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
