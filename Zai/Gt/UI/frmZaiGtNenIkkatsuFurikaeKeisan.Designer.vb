Partial Class frmZaiGtNenIkkatsuFurikaeKeisan
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'Form は dispose をオーバーライドしてコンポーネント一覧をクリーンアップします。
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
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim TextVAlignAppearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim TextVAlignAppearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim TextVAlignAppearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim TextVAlignAppearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim TextVAlignAppearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim TextVAlignAppearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim TextVAlignAppearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim TextVAlignAppearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim TextVAlignAppearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim TextVAlignAppearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim TextVAlignAppearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim TextVAlignAppearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.gpbKomonsakiInfo = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.lblShimebiDayTanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShimebiDay = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNenIkkatsuKeisanTime = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblSaishuShoriTsukiTanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblSaishuShoriTsuki = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclNenIkkatsuKeisanTime = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclSaishuShoriTsuki = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclShiwakeInputKaishiTsuki = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclShimebi = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclJigyoNendo = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblShiwakeInputKaishiTsukiTanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShimebiMonthTanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShiwakeInputKaishiTsuki = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShimebiMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblToJigyoNendo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblJigyoNendoFromTo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFromJigyoNendo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        CType(Me.gpbKomonsakiInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKomonsakiInfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "開始"
        Me.uclBaseFunction.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclBaseFunction.Name = "uclBaseFunction"
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.DockPadding.All = 1
        Me.uclBaseFixGuide.FixGuideString = ""
        Me.uclBaseFixGuide.Location = New System.Drawing.Point(0, 561)
        Me.uclBaseFixGuide.Name = "uclBaseFixGuide"
        Me.uclBaseFixGuide.Size = New System.Drawing.Size(1016, 75)
        Me.uclBaseFixGuide.TabIndex = 3
        Me.uclBaseFixGuide.TabStop = False
        Me.uclBaseFixGuide.UseConfirmArea = False
        '
        'staBaseStatusBar
        '
        Me.staBaseStatusBar.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.staBaseStatusBar.Name = "staBaseStatusBar"
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.Name = "btnBaseAffirmation"
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        Me.uclBaseHeader.Name = "uclBaseHeader"
        '
        'gpbKomonsakiInfo
        '
        Me.gpbKomonsakiInfo.Controls.Add(Me.lblShimebiDayTanni)
        Me.gpbKomonsakiInfo.Controls.Add(Me.lblShimebiDay)
        Me.gpbKomonsakiInfo.Controls.Add(Me.lblNenIkkatsuKeisanTime)
        Me.gpbKomonsakiInfo.Controls.Add(Me.lblSaishuShoriTsukiTanni)
        Me.gpbKomonsakiInfo.Controls.Add(Me.lblSaishuShoriTsuki)
        Me.gpbKomonsakiInfo.Controls.Add(Me.uclNenIkkatsuKeisanTime)
        Me.gpbKomonsakiInfo.Controls.Add(Me.uclSaishuShoriTsuki)
        Me.gpbKomonsakiInfo.Controls.Add(Me.uclShiwakeInputKaishiTsuki)
        Me.gpbKomonsakiInfo.Controls.Add(Me.uclShimebi)
        Me.gpbKomonsakiInfo.Controls.Add(Me.uclJigyoNendo)
        Me.gpbKomonsakiInfo.Controls.Add(Me.lblShiwakeInputKaishiTsukiTanni)
        Me.gpbKomonsakiInfo.Controls.Add(Me.lblShimebiMonthTanni)
        Me.gpbKomonsakiInfo.Controls.Add(Me.lblShiwakeInputKaishiTsuki)
        Me.gpbKomonsakiInfo.Controls.Add(Me.lblShimebiMonth)
        Me.gpbKomonsakiInfo.Controls.Add(Me.lblToJigyoNendo)
        Me.gpbKomonsakiInfo.Controls.Add(Me.lblJigyoNendoFromTo)
        Me.gpbKomonsakiInfo.Controls.Add(Me.lblFromJigyoNendo)
        Me.gpbKomonsakiInfo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbKomonsakiInfo.HeaderAppearance = appearance1
        Me.gpbKomonsakiInfo.Location = New System.Drawing.Point(16, 48)
        Me.gpbKomonsakiInfo.Name = "gpbKomonsakiInfo"
        Me.gpbKomonsakiInfo.Size = New System.Drawing.Size(580, 175)
        Me.gpbKomonsakiInfo.SupportThemes = False
        Me.gpbKomonsakiInfo.TabIndex = 5
        Me.gpbKomonsakiInfo.Text = "顧問先情報"
        '
        'lblShimebiDayTanni
        '
        TextVAlignAppearance1.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblShimebiDayTanni.Appearance = TextVAlignAppearance1
        Me.lblShimebiDayTanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShimebiDayTanni.Location = New System.Drawing.Point(297, 54)
        Me.lblShimebiDayTanni.Name = "lblShimebiDayTanni"
        Me.lblShimebiDayTanni.Size = New System.Drawing.Size(20, 20)
        Me.lblShimebiDayTanni.TabIndex = 19
        Me.lblShimebiDayTanni.Text = "日"
        '
        'lblShimebiDay
        '
        TextVAlignAppearance2.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblShimebiDay.Appearance = TextVAlignAppearance2
        Me.lblShimebiDay.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShimebiDay.Location = New System.Drawing.Point(272, 54)
        Me.lblShimebiDay.Name = "lblShimebiDay"
        Me.lblShimebiDay.Size = New System.Drawing.Size(25, 20)
        Me.lblShimebiDay.TabIndex = 18
        '
        'lblNenIkkatsuKeisanTime
        '
        TextVAlignAppearance4.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblNenIkkatsuKeisanTime.Appearance = TextVAlignAppearance4
        Me.lblNenIkkatsuKeisanTime.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNenIkkatsuKeisanTime.Location = New System.Drawing.Point(215, 144)
        Me.lblNenIkkatsuKeisanTime.Name = "lblNenIkkatsuKeisanTime"
        Me.lblNenIkkatsuKeisanTime.Size = New System.Drawing.Size(238, 20)
        Me.lblNenIkkatsuKeisanTime.TabIndex = 17
        '
        'lblSaishuShoriTsukiTanni
        '
        TextVAlignAppearance5.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblSaishuShoriTsukiTanni.Appearance = TextVAlignAppearance5
        Me.lblSaishuShoriTsukiTanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaishuShoriTsukiTanni.Location = New System.Drawing.Point(240, 112)
        Me.lblSaishuShoriTsukiTanni.Name = "lblSaishuShoriTsukiTanni"
        Me.lblSaishuShoriTsukiTanni.Size = New System.Drawing.Size(20, 20)
        Me.lblSaishuShoriTsukiTanni.TabIndex = 16
        Me.lblSaishuShoriTsukiTanni.Text = "月"
        '
        'lblSaishuShoriTsuki
        '
        TextVAlignAppearance6.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblSaishuShoriTsuki.Appearance = TextVAlignAppearance6
        Me.lblSaishuShoriTsuki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaishuShoriTsuki.Location = New System.Drawing.Point(215, 112)
        Me.lblSaishuShoriTsuki.Name = "lblSaishuShoriTsuki"
        Me.lblSaishuShoriTsuki.Size = New System.Drawing.Size(25, 20)
        Me.lblSaishuShoriTsuki.TabIndex = 15
        '
        'uclNenIkkatsuKeisanTime
        '
        Me.uclNenIkkatsuKeisanTime.Location = New System.Drawing.Point(16, 144)
        Me.uclNenIkkatsuKeisanTime.Name = "uclNenIkkatsuKeisanTime"
        Me.uclNenIkkatsuKeisanTime.Size = New System.Drawing.Size(176, 20)
        Me.uclNenIkkatsuKeisanTime.TabIndex = 14
        Me.uclNenIkkatsuKeisanTime.TabStop = False
        Me.uclNenIkkatsuKeisanTime.Text = "前回の計算"
        '
        'uclSaishuShoriTsuki
        '
        Me.uclSaishuShoriTsuki.Location = New System.Drawing.Point(16, 112)
        Me.uclSaishuShoriTsuki.Name = "uclSaishuShoriTsuki"
        Me.uclSaishuShoriTsuki.Size = New System.Drawing.Size(176, 20)
        Me.uclSaishuShoriTsuki.TabIndex = 13
        Me.uclSaishuShoriTsuki.TabStop = False
        Me.uclSaishuShoriTsuki.Text = "最終処理月"
        '
        'uclShiwakeInputKaishiTsuki
        '
        Me.uclShiwakeInputKaishiTsuki.Location = New System.Drawing.Point(16, 84)
        Me.uclShiwakeInputKaishiTsuki.Name = "uclShiwakeInputKaishiTsuki"
        Me.uclShiwakeInputKaishiTsuki.Size = New System.Drawing.Size(176, 20)
        Me.uclShiwakeInputKaishiTsuki.TabIndex = 12
        Me.uclShiwakeInputKaishiTsuki.TabStop = False
        Me.uclShiwakeInputKaishiTsuki.Text = "仕訳伝票入力開始月"
        '
        'uclShimebi
        '
        Me.uclShimebi.Location = New System.Drawing.Point(16, 54)
        Me.uclShimebi.Name = "uclShimebi"
        Me.uclShimebi.Size = New System.Drawing.Size(176, 20)
        Me.uclShimebi.TabIndex = 11
        Me.uclShimebi.TabStop = False
        Me.uclShimebi.Text = "締日  "
        '
        'uclJigyoNendo
        '
        Me.uclJigyoNendo.Location = New System.Drawing.Point(16, 24)
        Me.uclJigyoNendo.Name = "uclJigyoNendo"
        Me.uclJigyoNendo.Size = New System.Drawing.Size(176, 20)
        Me.uclJigyoNendo.TabIndex = 10
        Me.uclJigyoNendo.TabStop = False
        Me.uclJigyoNendo.Text = "事業年度（自）～（至）"
        '
        'lblShiwakeInputKaishiTsukiTanni
        '
        TextVAlignAppearance10.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblShiwakeInputKaishiTsukiTanni.Appearance = TextVAlignAppearance10
        Me.lblShiwakeInputKaishiTsukiTanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiwakeInputKaishiTsukiTanni.Location = New System.Drawing.Point(240, 84)
        Me.lblShiwakeInputKaishiTsukiTanni.Name = "lblShiwakeInputKaishiTsukiTanni"
        Me.lblShiwakeInputKaishiTsukiTanni.Size = New System.Drawing.Size(20, 20)
        Me.lblShiwakeInputKaishiTsukiTanni.TabIndex = 9
        Me.lblShiwakeInputKaishiTsukiTanni.Text = "月"
        '
        'lblShimebiMonthTanni
        '
        TextVAlignAppearance3.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblShimebiMonthTanni.Appearance = TextVAlignAppearance3
        Me.lblShimebiMonthTanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShimebiMonthTanni.Location = New System.Drawing.Point(240, 54)
        Me.lblShimebiMonthTanni.Name = "lblShimebiMonthTanni"
        Me.lblShimebiMonthTanni.Size = New System.Drawing.Size(20, 20)
        Me.lblShimebiMonthTanni.TabIndex = 8
        Me.lblShimebiMonthTanni.Text = "月"
        '
        'lblShiwakeInputKaishiTsuki
        '
        TextVAlignAppearance7.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblShiwakeInputKaishiTsuki.Appearance = TextVAlignAppearance7
        Me.lblShiwakeInputKaishiTsuki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiwakeInputKaishiTsuki.Location = New System.Drawing.Point(215, 84)
        Me.lblShiwakeInputKaishiTsuki.Name = "lblShiwakeInputKaishiTsuki"
        Me.lblShiwakeInputKaishiTsuki.Size = New System.Drawing.Size(25, 20)
        Me.lblShiwakeInputKaishiTsuki.TabIndex = 7
        '
        'lblShimebiMonth
        '
        TextVAlignAppearance8.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblShimebiMonth.Appearance = TextVAlignAppearance8
        Me.lblShimebiMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShimebiMonth.Location = New System.Drawing.Point(215, 54)
        Me.lblShimebiMonth.Name = "lblShimebiMonth"
        Me.lblShimebiMonth.Size = New System.Drawing.Size(25, 20)
        Me.lblShimebiMonth.TabIndex = 5
        '
        'lblToJigyoNendo
        '
        TextVAlignAppearance9.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblToJigyoNendo.Appearance = TextVAlignAppearance9
        Me.lblToJigyoNendo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToJigyoNendo.Location = New System.Drawing.Point(405, 24)
        Me.lblToJigyoNendo.Name = "lblToJigyoNendo"
        Me.lblToJigyoNendo.Size = New System.Drawing.Size(160, 20)
        Me.lblToJigyoNendo.TabIndex = 3
        '
        'lblJigyoNendoFromTo
        '
        TextVAlignAppearance11.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblJigyoNendoFromTo.Appearance = TextVAlignAppearance11
        Me.lblJigyoNendoFromTo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoNendoFromTo.Location = New System.Drawing.Point(375, 24)
        Me.lblJigyoNendoFromTo.Name = "lblJigyoNendoFromTo"
        Me.lblJigyoNendoFromTo.Size = New System.Drawing.Size(20, 20)
        Me.lblJigyoNendoFromTo.TabIndex = 2
        Me.lblJigyoNendoFromTo.Text = "～"
        '
        'lblFromJigyoNendo
        '
        TextVAlignAppearance12.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblFromJigyoNendo.Appearance = TextVAlignAppearance12
        Me.lblFromJigyoNendo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFromJigyoNendo.Location = New System.Drawing.Point(215, 24)
        Me.lblFromJigyoNendo.Name = "lblFromJigyoNendo"
        Me.lblFromJigyoNendo.Size = New System.Drawing.Size(160, 20)
        Me.lblFromJigyoNendo.TabIndex = 1
        '
        'frmZaiGtNenIkkatsuFurikaeKeisan
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.gpbKomonsakiInfo)
        Me.Name = "frmZaiGtNenIkkatsuFurikaeKeisan"
        Me.Text = "年一括振替計算"
        Me.UseConfirmArea = False
        Me.UseExclusion = True
        Me.Controls.SetChildIndex(Me.gpbKomonsakiInfo, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        CType(Me.gpbKomonsakiInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKomonsakiInfo.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblFromJigyoNendo As Framework.UI.JalnorexLabel
    Friend WithEvents lblToJigyoNendo As Framework.UI.JalnorexLabel
    Friend WithEvents lblShiwakeInputKaishiTsuki As Framework.UI.JalnorexLabel
    Friend WithEvents uclShiwakeInputKaishiTsuki As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclShimebi As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclJigyoNendo As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblShiwakeInputKaishiTsukiTanni As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoNendoFromTo As Framework.UI.JalnorexLabel
    Friend WithEvents uclSaishuShoriTsuki As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclNenIkkatsuKeisanTime As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblSaishuShoriTsukiTanni As Framework.UI.JalnorexLabel
    Friend WithEvents lblSaishuShoriTsuki As Framework.UI.JalnorexLabel
    Friend WithEvents lblNenIkkatsuKeisanTime As Framework.UI.JalnorexLabel
    Friend WithEvents gpbKomonsakiInfo As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblShimebiDayTanni As Framework.UI.JalnorexLabel
    Friend WithEvents lblShimebiDay As Framework.UI.JalnorexLabel
    Friend WithEvents lblShimebiMonthTanni As Framework.UI.JalnorexLabel
    Friend WithEvents lblShimebiMonth As Framework.UI.JalnorexLabel
End Class
