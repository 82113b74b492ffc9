Partial Class ZaiFwMenuPageKanriShiryo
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

    Friend WithEvents gpbShikinkuriKanriOutput As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblShikinkuriKanriOutput As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents gpbEtcKanriOutput As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblEtcKanriOutput As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexGroupBox1 As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents btnmnuKaYosanKanriOutput As Zai.Fw.UI.ZaiFwMenuButton
    Friend WithEvents lblYosanKanriOutput As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiFwMenuPageKanriShiryo))
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.gpbShikinkuriKanriOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.lblShikinkuriKanriOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.gpbEtcKanriOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.lblEtcKanriOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexGroupBox1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.btnmnuKaYosanKanriOutput = New Zai.Fw.UI.ZaiFwMenuButton(Me.components)
        Me.lblYosanKanriOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        CType(Me.gpbShikinkuriKanriOutput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShikinkuriKanriOutput.SuspendLayout()
        CType(Me.gpbEtcKanriOutput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbEtcKanriOutput.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JalnorexGroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "管理資料出力処理"
        '
        'gpbShikinkuriKanriOutput
        '
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbShikinkuriKanriOutput.ContentAreaAppearance = Appearance2
        Me.gpbShikinkuriKanriOutput.Controls.Add(Me.lblShikinkuriKanriOutput)
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbShikinkuriKanriOutput.HeaderAppearance = Appearance1
        Me.gpbShikinkuriKanriOutput.Location = New System.Drawing.Point(304, 52)
        Me.gpbShikinkuriKanriOutput.Name = "gpbShikinkuriKanriOutput"
        Me.gpbShikinkuriKanriOutput.Size = New System.Drawing.Size(280, 132)
        Me.gpbShikinkuriKanriOutput.TabIndex = 3
        '
        'lblShikinkuriKanriOutput
        '
        Appearance6.ImageBackground = CType(resources.GetObject("Appearance2.ImageBackground"), System.Drawing.Image)
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblShikinkuriKanriOutput.Appearance = Appearance6
        Me.lblShikinkuriKanriOutput.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShikinkuriKanriOutput.Location = New System.Drawing.Point(0, 2)
        Me.lblShikinkuriKanriOutput.Name = "lblShikinkuriKanriOutput"
        Me.lblShikinkuriKanriOutput.Size = New System.Drawing.Size(280, 38)
        Me.lblShikinkuriKanriOutput.TabIndex = 0
        Me.lblShikinkuriKanriOutput.Text = "資金繰管理資料出力"
        '
        'gpbEtcKanriOutput
        '
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.gpbEtcKanriOutput.ContentAreaAppearance = Appearance8
        Me.gpbEtcKanriOutput.Controls.Add(Me.lblEtcKanriOutput)
        Appearance7.ForeColor = System.Drawing.Color.Blue
        Me.gpbEtcKanriOutput.HeaderAppearance = Appearance7
        Me.gpbEtcKanriOutput.Location = New System.Drawing.Point(8, 234)
        Me.gpbEtcKanriOutput.Name = "gpbEtcKanriOutput"
        Me.gpbEtcKanriOutput.Size = New System.Drawing.Size(280, 182)
        Me.gpbEtcKanriOutput.TabIndex = 2
        '
        'lblEtcKanriOutput
        '
        Appearance5.ImageBackground = CType(resources.GetObject("Appearance5.ImageBackground"), System.Drawing.Image)
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblEtcKanriOutput.Appearance = Appearance5
        Me.lblEtcKanriOutput.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEtcKanriOutput.Location = New System.Drawing.Point(0, 2)
        Me.lblEtcKanriOutput.Name = "lblEtcKanriOutput"
        Me.lblEtcKanriOutput.Size = New System.Drawing.Size(280, 38)
        Me.lblEtcKanriOutput.TabIndex = 0
        Me.lblEtcKanriOutput.Text = "その他管理資料出力"
        '
        'JalnorexGroupBox1
        '
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.JalnorexGroupBox1.ContentAreaAppearance = Appearance9
        Me.JalnorexGroupBox1.Controls.Add(Me.btnmnuKaYosanKanriOutput)
        Me.JalnorexGroupBox1.Controls.Add(Me.lblYosanKanriOutput)
        Appearance4.ForeColor = System.Drawing.Color.Blue
        Me.JalnorexGroupBox1.HeaderAppearance = Appearance4
        Me.JalnorexGroupBox1.Location = New System.Drawing.Point(8, 52)
        Me.JalnorexGroupBox1.Name = "JalnorexGroupBox1"
        Me.JalnorexGroupBox1.Size = New System.Drawing.Size(280, 156)
        Me.JalnorexGroupBox1.TabIndex = 1
        '
        'btnmnuKaYosanKanriOutput
        '
        Appearance3.TextHAlignAsString = "Left"
        Me.btnmnuKaYosanKanriOutput.Appearance = Appearance3
        Me.btnmnuKaYosanKanriOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKaYosanKanriOutput.ButtonStyle = CType(14, Infragistics.Win.UIElementButtonStyle)
        Me.btnmnuKaYosanKanriOutput.ExecuteEnterClick = False
        Me.btnmnuKaYosanKanriOutput.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnmnuKaYosanKanriOutput.Location = New System.Drawing.Point(8, 44)
        Me.btnmnuKaYosanKanriOutput.MenuID = "mnuKaYosanKanriOutput"
        Me.btnmnuKaYosanKanriOutput.MenuNumber = "31"
        Me.btnmnuKaYosanKanriOutput.Name = "btnmnuKaYosanKanriOutput"
        Me.btnmnuKaYosanKanriOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuKaYosanKanriOutput.TabIndex = 1
        Me.btnmnuKaYosanKanriOutput.Text = "btnmnuKaYosanKanriOutput"
        Me.btnmnuKaYosanKanriOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblYosanKanriOutput
        '
        Appearance10.ImageBackground = CType(resources.GetObject("Appearance9.ImageBackground"), System.Drawing.Image)
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblYosanKanriOutput.Appearance = Appearance10
        Me.lblYosanKanriOutput.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYosanKanriOutput.Location = New System.Drawing.Point(0, 2)
        Me.lblYosanKanriOutput.Name = "lblYosanKanriOutput"
        Me.lblYosanKanriOutput.Size = New System.Drawing.Size(280, 38)
        Me.lblYosanKanriOutput.TabIndex = 0
        Me.lblYosanKanriOutput.Text = "予算管理資料出力"
        '
        'ZaiFwMenuPageKanriShiryo
        '
        Me.Controls.Add(Me.gpbShikinkuriKanriOutput)
        Me.Controls.Add(Me.gpbEtcKanriOutput)
        Me.Controls.Add(Me.JalnorexGroupBox1)
        Me.Name = "ZaiFwMenuPageKanriShiryo"
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.JalnorexGroupBox1, 0)
        Me.Controls.SetChildIndex(Me.gpbEtcKanriOutput, 0)
        Me.Controls.SetChildIndex(Me.gpbShikinkuriKanriOutput, 0)
        CType(Me.gpbShikinkuriKanriOutput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShikinkuriKanriOutput.ResumeLayout(False)
        CType(Me.gpbEtcKanriOutput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbEtcKanriOutput.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JalnorexGroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
